' Describes the data exchanged with an XML web service and the argument objects passed back when
' its asynchronous calls finish. Every plain class is a property bag in which each public property
' reads and writes one private field with no checks. The XML serializer maps each property to an
' element of the same name in the namespace set on its class, so reply elements fill these objects
' and request objects are written from them. Community is the root of the deepest tree: its org
' array holds orginfo, whose grp array holds grpinfo, which carries usr and ven arrays. Each
' CompletedEventArgs class keeps the raw results of one call and exposes entry 0 through Result,
' after first rethrowing any recorded error or cancellation.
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
    ''' The XmlType namespace applies to every element of this type. The serializer ignores elements
    ''' in any other namespace by default, so a mismatched reply leaves the matching properties at
    ''' their defaults instead of raising an error. DebuggerStepThrough makes the debugger step over
    ''' these accessors. Serializable lets runtime serializers write the private fields, and because
    ''' they key on field names, renaming a field breaks data already saved that way.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TracksMonitor
        
        ''' <summary>
        ''' TracksMonitor declares no constructor, so it keeps the implicit public parameterless one
        ''' that the XML serializer needs to create it. Adding a constructor with parameters,
        ''' without also declaring a parameterless one, would stop replies from deserializing. As a
        ''' String, exm stays Nothing when its element is absent.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' bal is a String here but a Double in Venue, although both map to an element named bal.
        ''' Moving a value between the two needs a conversion. Under Option Strict Off an implicit
        ''' one compiles without a cast and parses the text using the current culture, unlike the
        ''' culture-invariant text the serializer uses for Double.
        ''' </summary>
        Private balField As String
        
        Private jobField As String
        
        ''' <summary>
        ''' job, tx1 and tx2 appear with the same names and types in Venue, but the two classes
        ''' share no code. Changing the name or type of one trio leaves the other unchanged, and any
        ''' code that copies between them has to be updated by hand.
        ''' </summary>
        Private tx1Field As String
        
        Private tx2Field As String
        
        ''' <summary>
        ''' nts is stored independently of trk, and nothing in this class ties it to the array's
        ''' length, so a reply can carry a count that differs from the entries actually present.
        ''' Because Integer cannot hold Nothing, a missing nts element reads as 0. Iterating by
        ''' trk.Length after a Nothing check avoids depending on the two agreeing.
        ''' </summary>
        Private ntsField As Integer
        
        ''' <summary>
        ''' The array is written as a wrapper element named trk with one child per entry. When the
        ''' wrapper is missing from a reply, the field keeps its default of Nothing, so reading
        ''' Length without a check throws NullReferenceException.
        ''' </summary>
        Private trkField() As tracksMonitorinfo
        
        '''<remarks/>
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property bal() As String
            Get
                Return Me.balField
            End Get
            Set
                Me.balField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property job() As String
            Get
                Return Me.jobField
            End Get
            Set
                Me.jobField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tx1() As String
            Get
                Return Me.tx1Field
            End Get
            Set
                Me.tx1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tx2() As String
            Get
                Return Me.tx2Field
            End Get
            Set
                Me.tx2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nts() As Integer
            Get
                Return Me.ntsField
            End Get
            Set
                Me.ntsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property trk() As tracksMonitorinfo()
            Get
                ' The getter returns the stored array itself, not a copy. Replacing an entry
                ' through the returned reference therefore changes this object's contents and what
                ' it serializes next.
                Return Me.trkField
            End Get
            Set
                ' The setter keeps the caller's array by reference and accepts Nothing. Later
                ' changes the caller makes to that array are visible here too.
                Me.trkField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class runInfo
        
        ''' <summary>
        ''' runInfo holds only pst and nam, the same two names and types that FilePath declares at
        ''' its own level. Entries of FilePath.rn are separate objects, and nothing here copies
        ''' values between the outer pair and the inner ones. An absent pst element reads as 0, the
        ''' same as a sent 0.
        ''' </summary>
        Private pstField As Integer
        
        Private namField As String
        
        '''<remarks/>
        Public Property pst() As Integer
            Get
                Return Me.pstField
            End Get
            Set
                ' The setter accepts any Integer, negative values included, and passes it
                ' unchanged to the next serialization.
                Me.pstField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nam() As String
            Get
                Return Me.namField
            End Get
            Set
                Me.namField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FilePath
        
        ''' <summary>
        ''' FilePath has twelve String members, two Integer members (rac and pst) and the rn array.
        ''' Missing String elements stay Nothing, missing Integer elements fall back to 0, and a
        ''' missing rn wrapper leaves rn as Nothing. A caller therefore needs three kinds of
        ''' emptiness check depending on the member's type.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' Here trk is a single String, while TracksMonitor.trk is an array, even though both use
        ''' the element name trk. XML or code written for one shape does not fit the other without
        ''' change.
        ''' </summary>
        Private trkField As String
        
        Private natField As String
        
        Private tidField As String
        
        Private tcdField As String
        
        ''' <summary>
        ''' dat is a String, and so is yer below, so the serializer parses neither. Whatever text
        ''' the reply holds arrives unchanged, and a malformed value raises no error until some
        ''' other code converts it.
        ''' </summary>
        Private datField As String
        
        Private yerField As String
        
        Private sigField As String
        
        Private sptField As String
        
        ''' <summary>
        ''' rac and pst must arrive as valid integer text within the Integer range, up to
        ''' 2147483647. A value such as "abc" or "3000000000" makes deserialization of the whole
        ''' reply throw, instead of leaving only this member at 0.
        ''' </summary>
        Private racField As Integer
        
        Private pstField As Integer
        
        Private namField As String
        
        Private pthField As String
        
        Private srcField As String
        
        ''' <summary>
        ''' Each entry of rn is a runInfo object. The array is Nothing when its wrapper element is
        ''' absent, so loops over it begin with a Nothing check.
        ''' </summary>
        Private rnField() As runInfo
        
        '''<remarks/>
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property trk() As String
            Get
                Return Me.trkField
            End Get
            Set
                Me.trkField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nat() As String
            Get
                Return Me.natField
            End Get
            Set
                Me.natField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tid() As String
            Get
                Return Me.tidField
            End Get
            Set
                Me.tidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tcd() As String
            Get
                Return Me.tcdField
            End Get
            Set
                Me.tcdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set
                Me.datField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property yer() As String
            Get
                Return Me.yerField
            End Get
            Set
                Me.yerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sig() As String
            Get
                Return Me.sigField
            End Get
            Set
                Me.sigField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property spt() As String
            Get
                Return Me.sptField
            End Get
            Set
                Me.sptField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pst() As Integer
            Get
                Return Me.pstField
            End Get
            Set
                Me.pstField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nam() As String
            Get
                Return Me.namField
            End Get
            Set
                Me.namField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pth() As String
            Get
                Return Me.pthField
            End Get
            Set
                Me.pthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property src() As String
            Get
                Return Me.srcField
            End Get
            Set
                Me.srcField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rn() As runInfo()
            Get
                ' Like the other array getters here, this returns the live array, so assigning to
                ' an entry changes the FilePath that owns it.
                Return Me.rnField
            End Get
            Set
                Me.rnField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class BelsavikCtl
        
        ''' <summary>
        ''' Every BelsavikCtl member is a String. An element missing from the reply leaves that property
        ''' Nothing, which is not the same as an empty string.
        ''' </summary>
        Private exmField As String
        
        Private datField As String
        
        ''' <summary>
        ''' Because every member of BelsavikCtl is text, no value in this type can make
        ''' deserialization throw a format error. A bad value only surfaces later, when some code
        ''' converts it.
        ''' </summary>
        Private repField As String
        
        Private tvcField As String
        
        Private hlpField As String
        
        ''' <summary>
        ''' tot needs an explicit conversion before any arithmetic. Under Option Strict Off an
        ''' implicit conversion compiles and fails only at run time when the text is not a number.
        ''' </summary>
        Private totField As String
        
        Private pdfField As String
        
        '''<remarks/>
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set
                Me.datField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rep() As String
            Get
                Return Me.repField
            End Get
            Set
                Me.repField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tvc() As String
            Get
                Return Me.tvcField
            End Get
            Set
                Me.tvcField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property hlp() As String
            Get
                Return Me.hlpField
            End Get
            Set
                Me.hlpField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tot() As String
            Get
                Return Me.totField
            End Get
            Set
                Me.totField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pdf() As String
            Get
                Return Me.pdfField
            End Get
            Set
                Me.pdfField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Venue
        
        ''' <summary>
        ''' Venue mixes types: lid and cid are Long, bal is Double, flg is Integer, and the other
        ''' ten members are Strings. Absent numeric elements therefore read as 0 while absent text
        ''' reads as Nothing, and only the text members can show that a value was never sent.
        ''' </summary>
        Private exmField As String
        
        Private orgField As String
        
        Private grpField As String
        
        Private venField As String
        
        ''' <summary>
        ''' lid holds values up to 9223372036854775807. Copying it into an Integer is a narrowing
        ''' conversion that Option Strict Off lets compile without a cast, so a value above
        ''' 2147483647 goes wrong only at run time. The same holds for cid.
        ''' </summary>
        Private lidField As Long
        
        Private typField As String
        
        ''' <summary>
        ''' bal is written as culture-invariant xsd:double text, so 1.5 is sent as 1.5 on every
        ''' machine. As a Double it cannot hold 0.1 exactly: adding 0.1 ten times gives
        ''' 0.9999999999999999, not 1, so equality tests on it need a tolerance.
        ''' </summary>
        Private balField As Double
        
        Private cidField As Long
        
        Private accField As String
        
        Private pinField As String
        
        Private jobField As String
        
        Private tx1Field As String
        
        Private tx2Field As String
        
        ''' <summary>
        ''' flg is a plain Integer with no values defined in this class. A missing element reads as
        ''' 0, the same as an explicit 0.
        ''' </summary>
        Private flgField As Integer
        
        '''<remarks/>
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property org() As String
            Get
                Return Me.orgField
            End Get
            Set
                Me.orgField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property grp() As String
            Get
                Return Me.grpField
            End Get
            Set
                Me.grpField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ven() As String
            Get
                Return Me.venField
            End Get
            Set
                Me.venField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lid() As Long
            Get
                Return Me.lidField
            End Get
            Set
                Me.lidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property typ() As String
            Get
                Return Me.typField
            End Get
            Set
                Me.typField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property bal() As Double
            Get
                Return Me.balField
            End Get
            Set
                Me.balField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cid() As Long
            Get
                Return Me.cidField
            End Get
            Set
                Me.cidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property acc() As String
            Get
                Return Me.accField
            End Get
            Set
                Me.accField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pin() As String
            Get
                Return Me.pinField
            End Get
            Set
                Me.pinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property job() As String
            Get
                Return Me.jobField
            End Get
            Set
                Me.jobField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tx1() As String
            Get
                Return Me.tx1Field
            End Get
            Set
                Me.tx1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tx2() As String
            Get
                Return Me.tx2Field
            End Get
            Set
                Me.tx2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property flg() As Integer
            Get
                Return Me.flgField
            End Get
            Set
                Me.flgField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class usrinfo
        
        Private usrField As String
        
        Private pwdField As String
        
        Private emlField As String
        
        ''' <summary>
        ''' lev defaults to 0 when absent, so a reply that sends 0 cannot be told apart from one
        ''' that omits the element. usrinfo objects reach callers as entries of grpinfo.usr.
        ''' </summary>
        Private levField As Integer
        
        '''<remarks/>
        Public Property usr() As String
            Get
                Return Me.usrField
            End Get
            Set
                Me.usrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pwd() As String
            Get
                Return Me.pwdField
            End Get
            Set
                Me.pwdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property eml() As String
            Get
                Return Me.emlField
            End Get
            Set
                Me.emlField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lev() As Integer
            Get
                Return Me.levField
            End Get
            Set
                Me.levField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class grpinfo
        
        ''' <summary>
        ''' grpinfo is the third level of the Community tree: each entry of orginfo.grp is one of
        ''' these. It holds its own usr and ven arrays, and either can be Nothing independently of
        ''' the other.
        ''' </summary>
        Private orgField As String
        
        Private grpField As String
        
        Private pwdField As String
        
        ''' <summary>
        ''' nvn and nur sit next to ven and usr, but nothing in this class keeps them equal to those
        ''' arrays' lengths. Each is read from its own element and defaults to 0.
        ''' </summary>
        Private nvnField As Integer
        
        Private nurField As Integer
        
        Private usrField() As usrinfo
        
        Private venField() As veninfo
        
        ''' <summary>
        ''' exx and sxx are Singles, which keep about seven significant digits. 16777217 stored in
        ''' one becomes 16777216, so larger or finer values lose precision in memory and in the
        ''' xsd:float text the serializer writes.
        ''' </summary>
        Private exxField As Single
        
        Private sxxField As Single
        
        ''' <summary>
        ''' idl is a Long, with the same narrowing concern as Venue.lid when copied into an Integer.
        ''' </summary>
        Private idlField As Long
        
        '''<remarks/>
        Public Property org() As String
            Get
                Return Me.orgField
            End Get
            Set
                Me.orgField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property grp() As String
            Get
                Return Me.grpField
            End Get
            Set
                Me.grpField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pwd() As String
            Get
                Return Me.pwdField
            End Get
            Set
                Me.pwdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nvn() As Integer
            Get
                Return Me.nvnField
            End Get
            Set
                Me.nvnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nur() As Integer
            Get
                Return Me.nurField
            End Get
            Set
                Me.nurField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property usr() As usrinfo()
            Get
                Return Me.usrField
            End Get
            Set
                Me.usrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ven() As veninfo()
            Get
                Return Me.venField
            End Get
            Set
                Me.venField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property exx() As Single
            Get
                Return Me.exxField
            End Get
            Set
                Me.exxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sxx() As Single
            Get
                Return Me.sxxField
            End Get
            Set
                Me.sxxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property idl() As Long
            Get
                Return Me.idlField
            End Get
            Set
                Me.idlField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class orginfo
        
        ''' <summary>
        ''' orginfo is the second level of the Community tree: each entry of Community.org is one,
        ''' and its grp array leads down to grpinfo. Its bnk member is a Double, and fifteen members
        ''' are Singles, so mixed arithmetic among them is done at Double precision before any
        ''' result is stored back.
        ''' </summary>
        Private orgField As String
        
        Private pwdField As String
        
        Private autField As String
        
        Private vgpField As String
        
        ''' <summary>
        ''' Under Option Strict Off, bnk can be assigned to any Single member below without a cast,
        ''' and the value is silently rounded to Single precision on the way.
        ''' </summary>
        Private bnkField As Double
        
        Private excField As String
        
        Private extField As String
        
        ''' <summary>
        ''' exo, exr, exu, exv, exy and exz are six Single members. Each one defaults to 0 when its
        ''' element is absent, indistinguishable from a sent 0.
        ''' </summary>
        Private exoField As Single
        
        Private exrField As Single
        
        Private exuField As Single
        
        Private exvField As Single
        
        Private exyField As Single
        
        Private exzField As Single
        
        ''' <summary>
        ''' uv1 through uv9 are nine separate fields rather than an array, so code that treats them
        ''' as a series must name each one. Adding another means a new field and property pair,
        ''' which the serializer picks up by its property name.
        ''' </summary>
        Private uv1Field As Single
        
        Private uv2Field As Single
        
        Private uv3Field As Single
        
        Private uv4Field As Single
        
        Private uv5Field As Single
        
        Private uv6Field As Single
        
        Private uv7Field As Single
        
        Private uv8Field As Single
        
        Private uv9Field As Single
        
        ''' <summary>
        ''' ngp is read from its own element and is not tied by this class to the length of grp. A
        ''' reply whose count and array disagree is accepted as it is.
        ''' </summary>
        Private ngpField As Integer
        
        Private grpField() As grpinfo
        
        '''<remarks/>
        Public Property org() As String
            Get
                Return Me.orgField
            End Get
            Set
                Me.orgField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pwd() As String
            Get
                Return Me.pwdField
            End Get
            Set
                Me.pwdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property aut() As String
            Get
                Return Me.autField
            End Get
            Set
                Me.autField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vgp() As String
            Get
                Return Me.vgpField
            End Get
            Set
                Me.vgpField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property bnk() As Double
            Get
                Return Me.bnkField
            End Get
            Set
                Me.bnkField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property exc() As String
            Get
                Return Me.excField
            End Get
            Set
                Me.excField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ext() As String
            Get
                Return Me.extField
            End Get
            Set
                Me.extField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property exo() As Single
            Get
                Return Me.exoField
            End Get
            Set
                Me.exoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property exr() As Single
            Get
                Return Me.exrField
            End Get
            Set
                Me.exrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property exu() As Single
            Get
                Return Me.exuField
            End Get
            Set
                Me.exuField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property exv() As Single
            Get
                Return Me.exvField
            End Get
            Set
                Me.exvField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property exy() As Single
            Get
                Return Me.exyField
            End Get
            Set
                Me.exyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property exz() As Single
            Get
                Return Me.exzField
            End Get
            Set
                Me.exzField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property uv1() As Single
            Get
                Return Me.uv1Field
            End Get
            Set
                Me.uv1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property uv2() As Single
            Get
                Return Me.uv2Field
            End Get
            Set
                Me.uv2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property uv3() As Single
            Get
                Return Me.uv3Field
            End Get
            Set
                Me.uv3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property uv4() As Single
            Get
                Return Me.uv4Field
            End Get
            Set
                Me.uv4Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property uv5() As Single
            Get
                Return Me.uv5Field
            End Get
            Set
                Me.uv5Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property uv6() As Single
            Get
                Return Me.uv6Field
            End Get
            Set
                Me.uv6Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property uv7() As Single
            Get
                Return Me.uv7Field
            End Get
            Set
                Me.uv7Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property uv8() As Single
            Get
                Return Me.uv8Field
            End Get
            Set
                Me.uv8Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property uv9() As Single
            Get
                Return Me.uv9Field
            End Get
            Set
                Me.uv9Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ngp() As Integer
            Get
                Return Me.ngpField
            End Get
            Set
                Me.ngpField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property grp() As grpinfo()
            Get
                Return Me.grpField
            End Get
            Set
                Me.grpField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Community
        
        ''' <summary>
        ''' Community is the root that three of the completed-call classes below return from Result.
        ''' Its org array leads down through orginfo and grpinfo to usrinfo and veninfo, so walking
        ''' the whole tree needs a Nothing check at every array level.
        ''' </summary>
        Private exmField As String
        
        Private hubField As String
        
        Private cmyField As String
        
        Private pwdField As String
        
        Private sysField As String
        
        Private webField As String
        
        Private navField As String
        
        ''' <summary>
        ''' nog and org are filled from separate elements. Nothing here ensures that nog equals
        ''' org.Length, and nog reads as 0 when absent.
        ''' </summary>
        Private nogField As Integer
        
        Private orgField() As orginfo
        
        '''<remarks/>
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property hub() As String
            Get
                Return Me.hubField
            End Get
            Set
                Me.hubField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cmy() As String
            Get
                Return Me.cmyField
            End Get
            Set
                Me.cmyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pwd() As String
            Get
                Return Me.pwdField
            End Get
            Set
                Me.pwdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sys() As String
            Get
                Return Me.sysField
            End Get
            Set
                Me.sysField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property web() As String
            Get
                Return Me.webField
            End Get
            Set
                Me.webField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nav() As String
            Get
                Return Me.navField
            End Get
            Set
                Me.navField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nog() As Integer
            Get
                Return Me.nogField
            End Get
            Set
                Me.nogField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property org() As orginfo()
            Get
                Return Me.orgField
            End Get
            Set
                Me.orgField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1012:AbstractTypesShouldNotHaveConstructors"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdatePinMapCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' results holds the values the finished call returned. Only entry 0 is read in this class,
        ''' and the array is stored as given, without a copy or a length check.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor is Friend, so only code in this assembly creates these objects.
        ''' exception, cancelled and userState go to AsyncCompletedEventArgs, which exposes them as
        ''' Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The field and the parameter share the name results, so Me. is what makes this assign
            ' the field. Without it the parameter would be assigned to itself and the field would
            ' stay Nothing.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error when
                ' Error is set, and otherwise an InvalidOperationException when Cancelled is True.
                ' A handler that reads Result after a failed or cancelled call therefore throws,
                ' so Error and Cancelled are checked first.
                Me.RaiseExceptionIfNecessary
                ' CType from Object to String uses the runtime string conversion. Nothing stays
                ' Nothing, and a boxed number such as 5 comes back as "5" instead of raising an
                ' error.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1012:AbstractTypesShouldNotHaveConstructors"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DelPinMapCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' If results is empty, results(0) throws IndexOutOfRangeException, and this only
                ' happens after the error check has passed.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1012:AbstractTypesShouldNotHaveConstructors"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddPinMapCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Result carries no cache, so each read repeats the error check and the conversion
                ' of entry 0.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1012:AbstractTypesShouldNotHaveConstructors"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddPinMapPTPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A handler can read Result several times and gets an equal String each time,
                ' because results is never changed after construction.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1012:AbstractTypesShouldNotHaveConstructors"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddVenueCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The returned String can be Nothing when entry 0 is Nothing, so callers test it
                ' before calling String methods on it.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1012:AbstractTypesShouldNotHaveConstructors"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPTPCommunityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Community
            Get
                Me.RaiseExceptionIfNecessary
                ' For a class type, CType from Object succeeds only when entry 0 is a Community or
                ' Nothing. An object of any other type throws InvalidCastException.
                Return CType(Me.results(0),Community)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1012:AbstractTypesShouldNotHaveConstructors"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetOrganizationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Community
            Get
                Me.RaiseExceptionIfNecessary
                ' GetPTPCommunity, GetOrganization and GetCommunity completions all return a
                ' Community from Result. Because they are separate classes, the handler's
                ' parameter type is what tells their results apart.
                Return CType(Me.results(0),Community)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1012:AbstractTypesShouldNotHaveConstructors"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCommunityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Community
            Get
                Me.RaiseExceptionIfNecessary
                ' The Community returned here is the same object held in results, so changes made
                ' to it through Result persist for later reads.
                Return CType(Me.results(0),Community)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1012:AbstractTypesShouldNotHaveConstructors"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class NewTerminalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Venue
            Get
                Me.RaiseExceptionIfNecessary
                ' The Venue is returned as deserialized, with numeric members at 0 for any element
                ' the reply omitted.
                Return CType(Me.results(0),Venue)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1012:AbstractTypesShouldNotHaveConstructors"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AutoTerminalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Like the other String results, this passes entry 0 through the runtime string
                ' conversion, so a non-String value arriving there still produces text.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1012:AbstractTypesShouldNotHaveConstructors"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TerminalUpdateVersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A read that throws from the error check never reaches results, so a failed call
                ' cannot hand back a partial String.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1012:AbstractTypesShouldNotHaveConstructors"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class setSoccerResultsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Entry 0 converts to Nothing, not an empty string, when the call returned
                ' Nothing, and callers compare accordingly.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1012:AbstractTypesShouldNotHaveConstructors"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetBelsavikControlCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Like the other constructors here, this keeps the results array by reference and performs
        ''' no work that could fail.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BelsavikCtl
            Get
                ' The check comes first. A failed call throws here instead of returning a Nothing
                ' BelsavikCtl that could be mistaken for an empty reply.
                Me.RaiseExceptionIfNecessary
                ' Nothing in results(0) comes back as a Nothing BelsavikCtl, so callers must test it
                ' before reading its members.
                Return CType(Me.results(0),BelsavikCtl)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1012:AbstractTypesShouldNotHaveConstructors"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetFilePathCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As FilePath
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast returns the FilePath as deserialized, so its rn array may still be
                ' Nothing and needs its own check.
                Return CType(Me.results(0),FilePath)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1012:AbstractTypesShouldNotHaveConstructors"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetMonitorTracksCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As TracksMonitor
            Get
                Me.RaiseExceptionIfNecessary
                ' The returned TracksMonitor may carry an nts count that differs from its trk
                ' array, since neither this class nor TracksMonitor compares them.
                Return CType(Me.results(0),TracksMonitor)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1012:AbstractTypesShouldNotHaveConstructors"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTrackCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Tracks
            Get
                Me.RaiseExceptionIfNecessary
                ' GetTrack, GetTracksStatus and GetTracks completions all return the same Tracks
                ' type through Result.
                Return CType(Me.results(0),Tracks)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1012:AbstractTypesShouldNotHaveConstructors"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ResetTermialKeepAliveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                ' Result is typed Object here and returned without conversion, so the caller gets
                ' whatever entry 0 holds, Nothing included, and converts it itself.
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1012:AbstractTypesShouldNotHaveConstructors"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class setTracksStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' CType to Integer uses the runtime integer conversion: Nothing becomes 0 and a
                ' boxed String "12" becomes 12, while text that is not a number throws
                ' InvalidCastException. A call that returned Nothing is therefore
                ' indistinguishable from one that returned 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1012:AbstractTypesShouldNotHaveConstructors"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTracksStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Tracks
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast throws InvalidCastException if entry 0 holds anything other than a
                ' Tracks object or Nothing.
                Return CType(Me.results(0),Tracks)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1012:AbstractTypesShouldNotHaveConstructors"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTracksCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Tracks
            Get
                Me.RaiseExceptionIfNecessary
                ' As with GetTrack and GetTracksStatus, a Nothing entry 0 comes back as a Nothing
                ' Tracks, and callers test it before use.
                Return CType(Me.results(0),Tracks)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1012:AbstractTypesShouldNotHaveConstructors"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetRacesPoolsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RacesPools
            Get
                Me.RaiseExceptionIfNecessary
                ' RacesPools is returned as the object stored in results, not a copy, after the
                ' error check passes.
                Return CType(Me.results(0),RacesPools)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1012:AbstractTypesShouldNotHaveConstructors"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetRacesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Races
            Get
                Me.RaiseExceptionIfNecessary
                ' The error check runs on every read, so Result keeps throwing for a failed call
                ' no matter how often it is read.
                Return CType(Me.results(0),Races)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1012:AbstractTypesShouldNotHaveConstructors"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetRunnersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Runners
            Get
                Me.RaiseExceptionIfNecessary
                ' The Runners result follows the same pattern: check the error, then cast entry 0,
                ' yielding Nothing when the call returned Nothing.
                Return CType(Me.results(0),Runners)
            End Get
        End Property
    End Class
    
End Namespace
