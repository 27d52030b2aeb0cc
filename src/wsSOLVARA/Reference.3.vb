' Declares the XML data types for the wsSOLVARA namespace: report, cash-flow, voucher, audit, tax,
' transfer and summary records, each a set of private fields behind public read/write properties
' with no logic of their own. XmlSerializer maps each public property to a child element of the
' same name in the namespace set by XmlTypeAttribute, so property names, types and declaration
' order together form the wire contract. Container classes (PoolsReport, DayReport, Vouchers,
' TransactionsAudit, Taxes, cashTransfer, VenueSummary, DateSummary) pair scalar totals and counts
' with arrays of the smaller row classes. No setter validates, derives or cross-checks anything.
' Option Strict Off lets a Double be assigned to any of the Single properties without a cast,
' rounding it silently.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsSOLVARA
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class PoolsReport
        
        ''' <summary>
        ''' SerializableAttribute lets runtime formatters copy the private Field members directly,
        ''' so renaming a field breaks data saved that way. XML output follows the public property
        ''' names instead, so it is unaffected by field renames but changes whenever a property is
        ''' renamed.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' cnt is stored independently of pools. No code here keeps it equal to pools.Length, so a
        ''' report read back with cnt = 3 may hold an array of any size, or none. Loops over the
        ''' rows should use the array's own length.
        ''' </summary>
        Private cntField As Integer
        
        ''' <summary>
        ''' XmlSerializer writes this as a pools wrapper element with one child per item, each named
        ''' after the item type poolsReportInfo. A missing wrapper leaves the field Nothing, while
        ''' an empty wrapper gives a zero-length array, so readers must handle both cases.
        ''' </summary>
        Private poolsField() As poolsReportInfo
        
        '''<remarks/>
        Public Property exm() As String
            Get
                ' exm starts as Nothing, like every String field in these classes. While it is
                ' Nothing, XmlSerializer leaves the element out rather than writing an empty one.
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cnt() As Integer
            Get
                Return Me.cntField
            End Get
            Set
                Me.cntField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pools() As poolsReportInfo()
            Get
                ' Returns the stored array reference itself, not a copy, so changing an element
                ' obtained through this getter changes the report object too.
                Return Me.poolsField
            End Get
            Set
                ' Stores the caller's array reference without copying or checking it. Later
                ' changes the caller makes to that array are visible through pools, and assigning
                ' Nothing is accepted.
                Me.poolsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class tidinfo
        
        ''' <summary>
        ''' One row of per-tid figures, as listed in DayReport.tid. tid and trk are plain strings
        ''' with no format check; the four numeric members follow the same layout as tpsinfo and
        ''' sptinfo.
        ''' </summary>
        Private tidField As String
        
        Private trkField As String
        
        Private cntField As Integer
        
        ''' <summary>
        ''' cur is free text. DayReport.curMisMatch is a separate flag, and nothing in these classes
        ''' compares cur across rows or sets that flag.
        ''' </summary>
        Private curField As String
        
        ''' <summary>
        ''' amt and pay are Double, so sums of decimal amounts can carry binary rounding. For
        ''' example, 0.1 + 0.2 yields 0.30000000000000004. Compare these values with a tolerance, or
        ''' round them before display.
        ''' </summary>
        Private amtField As Double
        
        Private payField As Double
        
        ''' <summary>
        ''' avg is Single, unlike the Double amounts beside it, so it keeps only about seven
        ''' significant digits: 1234.5678 reads back as roughly 1234.568. With Option Strict Off,
        ''' assigning a Double such as amt / cnt compiles without a cast. When cnt is 0, that
        ''' division gives Infinity, or NaN if amt is also 0, and the value is stored as is.
        ''' </summary>
        Private avgField As Single
        
        '''<remarks/>
        Public Property tid() As String
            Get
                ' Each accessor in these classes only reads or writes its backing field.
                ' DebuggerStepThroughAttribute on the class makes the debugger step over these
                ' accessors when stepping through calling code.
                Return Me.tidField
            End Get
            Set
                Me.tidField = value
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
        Public Property cnt() As Integer
            Get
                Return Me.cntField
            End Get
            Set
                Me.cntField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cur() As String
            Get
                Return Me.curField
            End Get
            Set
                Me.curField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amt() As Double
            Get
                Return Me.amtField
            End Get
            Set
                Me.amtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pay() As Double
            Get
                Return Me.payField
            End Get
            Set
                Me.payField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property avg() As Single
            Get
                Return Me.avgField
            End Get
            Set
                ' Any Single is accepted here, including NaN and the infinities. XmlSerializer
                ' writes those as NaN, INF and -INF, and a reader expecting ordinary numbers must
                ' be prepared for that text.
                Me.avgField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
    Partial Public Class tpsinfo
        
        ''' <summary>
        ''' Row type with the same numeric members as tidinfo (cnt, cur, amt, pay, avg), keyed by
        ''' the strings tps and tpl. Instances appear in the DayReport.tps array.
        ''' </summary>
        Private tpsField As String
        
        Private tplField As String
        
        Private cntField As Integer
        
        Private curField As String
        
        Private amtField As Double
        
        Private payField As Double
        
        ''' <summary>
        ''' XmlSerializer formats Single with round-trip precision, so the avg value read back
        ''' equals the one written. Precision is lost only when a Double is narrowed into this
        ''' field, not in transit.
        ''' </summary>
        Private avgField As Single
        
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
        Public Property cnt() As Integer
            Get
                Return Me.cntField
            End Get
            Set
                ' Accepts any Integer, including negatives. No setter in these classes clamps,
                ' rejects or normalises a value, so range rules must be enforced by the code that
                ' fills these objects.
                Me.cntField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cur() As String
            Get
                Return Me.curField
            End Get
            Set
                Me.curField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amt() As Double
            Get
                Return Me.amtField
            End Get
            Set
                Me.amtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pay() As Double
            Get
                Return Me.payField
            End Get
            Set
                Me.payField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property avg() As Single
            Get
                Return Me.avgField
            End Get
            Set
                Me.avgField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class sptinfo
        
        ''' <summary>
        ''' Third per-key row type, matching tidinfo and tpsinfo member for member except that its
        ''' two key strings are vsp and spt. Instances appear in the DayReport.spt array.
        ''' </summary>
        Private vspField As String
        
        Private sptField As String
        
        ''' <summary>
        ''' cnt is a value type, so a row deserialized without a cnt element reads as 0 rather than
        ''' Nothing. A zero here cannot be told apart from an absent value; the same holds for every
        ''' Integer, Long, Single, Double and Boolean field in these classes.
        ''' </summary>
        Private cntField As Integer
        
        Private curField As String
        
        Private amtField As Double
        
        Private payField As Double
        
        Private avgField As Single
        
        '''<remarks/>
        Public Property vsp() As String
            Get
                Return Me.vspField
            End Get
            Set
                Me.vspField = value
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
        Public Property cnt() As Integer
            Get
                Return Me.cntField
            End Get
            Set
                Me.cntField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cur() As String
            Get
                Return Me.curField
            End Get
            Set
                Me.curField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amt() As Double
            Get
                Return Me.amtField
            End Get
            Set
                Me.amtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pay() As Double
            Get
                Return Me.payField
            End Get
            Set
                Me.payField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property avg() As Single
            Get
                Return Me.avgField
            End Get
            Set
                Me.avgField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class DayReport
        
        ''' <summary>
        ''' Day-level report that combines four groups of figures with three row arrays and a count
        ''' for each array. Each group is a count, an amount and a pay value, distinguished by the
        ''' suffixes T, A, R and S.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' The T group is stored independently of the A, R and S groups. No property computes one
        ''' group from another, so any arithmetic relation between them holds only if whoever filled
        ''' the object made it hold.
        ''' </summary>
        Private cntTField As Integer
        
        Private amtTField As Double
        
        Private payTField As Double
        
        Private cntAField As Integer
        
        Private amtAField As Double
        
        Private payAField As Double
        
        Private cntRField As Integer
        
        Private amtRField As Double
        
        Private payRField As Double
        
        Private cntSField As Integer
        
        Private amtSField As Double
        
        Private paySField As Double
        
        ''' <summary>
        ''' cspt, ctps and ctid sit beside the spt, tps and tid arrays but are not derived from
        ''' them. A DayReport with ctid = 5 and tid = Nothing deserializes without error.
        ''' </summary>
        Private csptField As Integer
        
        Private ctpsField As Integer
        
        Private ctidField As Integer
        
        ''' <summary>
        ''' Defaults to False. XmlSerializer always writes Boolean members, because this class has
        ''' no matching Specified property, so a report built without setting the flag still sends
        ''' false.
        ''' </summary>
        Private curMisMatchField As Boolean
        
        ''' <summary>
        ''' XmlSerializer writes these rows as sptinfo children under an spt wrapper. The tps and
        ''' tid arrays follow the same pattern with tpsinfo and tidinfo children. Each array can be
        ''' Nothing, empty or filled, independently of the others.
        ''' </summary>
        Private sptField() As sptinfo
        
        Private tpsField() As tpsinfo
        
        Private tidField() As tidinfo
        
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
        Public Property cntT() As Integer
            Get
                Return Me.cntTField
            End Get
            Set
                Me.cntTField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amtT() As Double
            Get
                Return Me.amtTField
            End Get
            Set
                Me.amtTField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property payT() As Double
            Get
                Return Me.payTField
            End Get
            Set
                Me.payTField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cntA() As Integer
            Get
                Return Me.cntAField
            End Get
            Set
                Me.cntAField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amtA() As Double
            Get
                Return Me.amtAField
            End Get
            Set
                Me.amtAField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property payA() As Double
            Get
                Return Me.payAField
            End Get
            Set
                Me.payAField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cntR() As Integer
            Get
                Return Me.cntRField
            End Get
            Set
                Me.cntRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amtR() As Double
            Get
                Return Me.amtRField
            End Get
            Set
                Me.amtRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property payR() As Double
            Get
                Return Me.payRField
            End Get
            Set
                Me.payRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cntS() As Integer
            Get
                Return Me.cntSField
            End Get
            Set
                Me.cntSField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amtS() As Double
            Get
                Return Me.amtSField
            End Get
            Set
                Me.amtSField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property payS() As Double
            Get
                Return Me.paySField
            End Get
            Set
                Me.paySField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cspt() As Integer
            Get
                Return Me.csptField
            End Get
            Set
                Me.csptField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ctps() As Integer
            Get
                Return Me.ctpsField
            End Get
            Set
                Me.ctpsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ctid() As Integer
            Get
                Return Me.ctidField
            End Get
            Set
                Me.ctidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property curMisMatch() As Boolean
            Get
                Return Me.curMisMatchField
            End Get
            Set
                Me.curMisMatchField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property spt() As sptinfo()
            Get
                Return Me.sptField
            End Get
            Set
                Me.sptField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tps() As tpsinfo()
            Get
                Return Me.tpsField
            End Get
            Set
                Me.tpsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tid() As tidinfo()
            Get
                Return Me.tidField
            End Get
            Set
                ' Assigning Nothing clears the rows. XmlSerializer then omits the tid wrapper
                ' entirely instead of writing an empty element, and a reader sees Nothing again,
                ' not a zero-length array.
                Me.tidField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CashFlow
        
        ''' <summary>
        ''' Flat record with no arrays or counts. It holds five string keys (exm, cmy, org, grp,
        ''' ven), a Long lid and fifteen Double figures, each a separate stored value.
        ''' </summary>
        Private exmField As String
        
        Private cmyField As String
        
        Private orgField As String
        
        Private grpField As String
        
        Private venField As String
        
        ''' <summary>
        ''' lid is a 64-bit Long, so identifiers beyond the Integer range are kept. CashFlow,
        ''' voucherInfo, TransactionAuditinfo, TransactionsAudit, taxInfo, transferinfo and
        ''' cashTransfer all declare lid as Long, so copying it between them needs no conversion.
        ''' </summary>
        Private lidField As Long
        
        Private prfField As Double
        
        Private ppyField As Double
        
        Private ptxField As Double
        
        Private amtField As Double
        
        Private rfdField As Double
        
        Private payField As Double
        
        Private stxField As Double
        
        Private wtxField As Double
        
        Private tamField As Double
        
        Private tpyField As Double
        
        Private vinField As Double
        
        Private votField As Double
        
        ''' <summary>
        ''' dif is stored, not computed. Nothing here sets it from vin, vot or any other member, so
        ''' it can disagree with them if the sender supplies inconsistent values.
        ''' </summary>
        Private difField As Double
        
        Private gamField As Double
        
        ''' <summary>
        ''' Output elements follow declaration order, so gam and gpy are written last in a CashFlow.
        ''' Reordering the properties changes the XML that is produced.
        ''' </summary>
        Private gpyField As Double
        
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
        Public Property cmy() As String
            Get
                Return Me.cmyField
            End Get
            Set
                Me.cmyField = value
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
        Public Property prf() As Double
            Get
                Return Me.prfField
            End Get
            Set
                Me.prfField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ppy() As Double
            Get
                Return Me.ppyField
            End Get
            Set
                Me.ppyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ptx() As Double
            Get
                Return Me.ptxField
            End Get
            Set
                Me.ptxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amt() As Double
            Get
                Return Me.amtField
            End Get
            Set
                Me.amtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rfd() As Double
            Get
                Return Me.rfdField
            End Get
            Set
                Me.rfdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pay() As Double
            Get
                Return Me.payField
            End Get
            Set
                Me.payField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property stx() As Double
            Get
                Return Me.stxField
            End Get
            Set
                Me.stxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property wtx() As Double
            Get
                Return Me.wtxField
            End Get
            Set
                Me.wtxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tam() As Double
            Get
                Return Me.tamField
            End Get
            Set
                Me.tamField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tpy() As Double
            Get
                Return Me.tpyField
            End Get
            Set
                Me.tpyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vin() As Double
            Get
                Return Me.vinField
            End Get
            Set
                Me.vinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vot() As Double
            Get
                Return Me.votField
            End Get
            Set
                Me.votField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dif() As Double
            Get
                Return Me.difField
            End Get
            Set
                Me.difField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property gam() As Double
            Get
                Return Me.gamField
            End Get
            Set
                Me.gamField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property gpy() As Double
            Get
                Return Me.gpyField
            End Get
            Set
                Me.gpyField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class voucherInfo
        
        ''' <summary>
        ''' One voucher row, as listed in Vouchers.vcr. It combines Long identifiers (vid, cid, lid,
        ''' ldx), string keys, two Date values (sdt, edt), three Double amounts and an Integer flg.
        ''' </summary>
        Private exmField As String
        
        Private vidField As Long
        
        Private orgField As String
        
        Private grpField As String
        
        Private venField As String
        
        Private cidField As Long
        
        Private accField As String
        
        Private pinField As String
        
        ''' <summary>
        ''' Date is a value type defaulting to Date.MinValue, so an unset sdt is still written to
        ''' XML as that minimum rather than left out. In VB, sdt = Nothing is True for that default.
        ''' XmlSerializer writes Date as xs:dateTime, and the value's Kind decides whether a
        ''' time-zone offset appears.
        ''' </summary>
        Private sdtField As Date
        
        ''' <summary>
        ''' No check ties edt to sdt. Each setter stores its own value, so edt may hold a value
        ''' earlier than sdt.
        ''' </summary>
        Private edtField As Date
        
        Private amtField As Double
        
        Private payField As Double
        
        ''' <summary>
        ''' bal is stored rather than computed from amt and pay. A voucher with amt 100 and pay 40
        ''' keeps whatever bal was assigned, whether that is 60 or any other number.
        ''' </summary>
        Private balField As Double
        
        Private lidField As Long
        
        Private ldxField As Long
        
        ''' <summary>
        ''' flg is a plain Integer with no enumeration behind it. Any value is accepted and
        ''' serialized as its decimal text.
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
        Public Property vid() As Long
            Get
                Return Me.vidField
            End Get
            Set
                Me.vidField = value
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
        Public Property sdt() As Date
            Get
                Return Me.sdtField
            End Get
            Set
                Me.sdtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property edt() As Date
            Get
                Return Me.edtField
            End Get
            Set
                Me.edtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amt() As Double
            Get
                Return Me.amtField
            End Get
            Set
                Me.amtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pay() As Double
            Get
                Return Me.payField
            End Get
            Set
                Me.payField = value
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
        Public Property lid() As Long
            Get
                Return Me.lidField
            End Get
            Set
                Me.lidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ldx() As Long
            Get
                Return Me.ldxField
            End Get
            Set
                Me.ldxField = value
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Vouchers
        
        ''' <summary>
        ''' Container pairing a count, nov, with the vcr array of voucherInfo rows. The two are set
        ''' separately, and nothing keeps nov equal to vcr.Length.
        ''' </summary>
        Private exmField As String
        
        Private novField As Integer
        
        ''' <summary>
        ''' Serialized as a vcr wrapper holding voucherInfo children. As with every array here,
        ''' Nothing and a zero-length array mean different things to XmlSerializer: no element
        ''' versus an empty element.
        ''' </summary>
        Private vcrField() As voucherInfo
        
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
        Public Property nov() As Integer
            Get
                Return Me.novField
            End Get
            Set
                Me.novField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vcr() As voucherInfo()
            Get
                Return Me.vcrField
            End Get
            Set
                Me.vcrField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TransactionAuditinfo
        
        ''' <summary>
        ''' Per-transaction audit row with 33 members, collected in TransactionsAudit.trx. Several
        ''' names match members of other classes (lid, cid, ldx, tps, spt, tid, trk), but each is
        ''' only a stored value with no link to those classes.
        ''' </summary>
        Private exmField As String
        
        Private cmyField As String
        
        Private orgField As String
        
        Private grpField As String
        
        Private lidField As Long
        
        Private venField As String
        
        Private tidField As String
        
        Private trkField As String
        
        Private serField As String
        
        ''' <summary>
        ''' dat, btm, rtm, cdt and ctm are String, unlike the Date-typed dat in taxInfo and
        ''' transferinfo. XmlSerializer passes their text through unchanged, so any conversion to
        ''' Date, and the culture rules it depends on, happens in the calling code.
        ''' </summary>
        Private datField As String
        
        Private btmField As String
        
        Private sigField As String
        
        Private racField As Integer
        
        ''' <summary>
        ''' exr is Single while dol and the amounts are Double. Multiplying amt by exr promotes the
        ''' result to Double, but exr itself keeps only about seven significant digits: 1.23456789
        ''' is held as roughly 1.234568.
        ''' </summary>
        Private exrField As Single
        
        ''' <summary>
        ''' dol is a Double independent of amt and exr; no property computes it from them.
        ''' </summary>
        Private dolField As Double
        
        Private wonField As Integer
        
        Private tpsField As String
        
        Private boxField As String
        
        Private txtField As String
        
        Private amtField As Double
        
        Private payField As Double
        
        Private rfdField As Double
        
        Private rtmField As String
        
        Private cdtField As String
        
        Private ctmField As String
        
        Private stsField As String
        
        Private flgField As Integer
        
        Private sptField As String
        
        Private ldxField As Long
        
        Private vnsField As String
        
        ''' <summary>
        ''' cid and ldx are Long, like lid. voucherInfo declares the same three names with the same
        ''' types, so values copy between the two classes without conversion.
        ''' </summary>
        Private cidField As Long
        
        Private w2gField As Integer
        
        Private refField As String
        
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
        Public Property cmy() As String
            Get
                Return Me.cmyField
            End Get
            Set
                Me.cmyField = value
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
        Public Property lid() As Long
            Get
                Return Me.lidField
            End Get
            Set
                Me.lidField = value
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
        Public Property tid() As String
            Get
                Return Me.tidField
            End Get
            Set
                Me.tidField = value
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
        Public Property ser() As String
            Get
                Return Me.serField
            End Get
            Set
                Me.serField = value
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
        Public Property btm() As String
            Get
                Return Me.btmField
            End Get
            Set
                Me.btmField = value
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
        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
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
        Public Property dol() As Double
            Get
                Return Me.dolField
            End Get
            Set
                Me.dolField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property won() As Integer
            Get
                Return Me.wonField
            End Get
            Set
                Me.wonField = value
            End Set
        End Property
        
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
        Public Property box() As String
            Get
                Return Me.boxField
            End Get
            Set
                Me.boxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property txt() As String
            Get
                Return Me.txtField
            End Get
            Set
                Me.txtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amt() As Double
            Get
                Return Me.amtField
            End Get
            Set
                Me.amtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pay() As Double
            Get
                Return Me.payField
            End Get
            Set
                Me.payField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rfd() As Double
            Get
                Return Me.rfdField
            End Get
            Set
                Me.rfdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rtm() As String
            Get
                Return Me.rtmField
            End Get
            Set
                Me.rtmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cdt() As String
            Get
                Return Me.cdtField
            End Get
            Set
                Me.cdtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ctm() As String
            Get
                Return Me.ctmField
            End Get
            Set
                Me.ctmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sts() As String
            Get
                Return Me.stsField
            End Get
            Set
                Me.stsField = value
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
        Public Property ldx() As Long
            Get
                Return Me.ldxField
            End Get
            Set
                Me.ldxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vns() As String
            Get
                Return Me.vnsField
            End Get
            Set
                Me.vnsField = value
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
        Public Property w2g() As Integer
            Get
                Return Me.w2gField
            End Get
            Set
                Me.w2gField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ref() As String
            Get
                Return Me.refField
            End Get
            Set
                Me.refField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TransactionsAudit
        
        ''' <summary>
        ''' Header for a set of TransactionAuditinfo rows. It repeats cmy, org, grp, ven, lid and
        ''' cid, which each row also carries, and nothing makes header and row values agree.
        ''' </summary>
        Private exmField As String
        
        Private cmyField As String
        
        Private orgField As String
        
        Private grpField As String
        
        Private venField As String
        
        Private lidField As Long
        
        Private cidField As Long
        
        ''' <summary>
        ''' ntx is set independently of trx. A reader should not assume it matches trx.Length, or
        ''' that trx is non-empty when ntx is positive.
        ''' </summary>
        Private ntxField As Integer
        
        Private trxField() As TransactionAuditinfo
        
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
        Public Property cmy() As String
            Get
                Return Me.cmyField
            End Get
            Set
                Me.cmyField = value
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
        Public Property cid() As Long
            Get
                Return Me.cidField
            End Get
            Set
                Me.cidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ntx() As Integer
            Get
                Return Me.ntxField
            End Get
            Set
                Me.ntxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property trx() As TransactionAuditinfo()
            Get
                Return Me.trxField
            End Get
            Set
                Me.trxField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class VBets
        
        ''' <summary>
        ''' Holds exm plus six Integer counters. The property names (V4, V5, V64, V65, V75, V86) use
        ''' a capital V while the fields use lower case. XmlSerializer takes the property names, so
        ''' the elements are written with the capital V.
        ''' </summary>
        Private exmField As String
        
        Private v4Field As Integer
        
        Private v5Field As Integer
        
        Private v64Field As Integer
        
        Private v65Field As Integer
        
        Private v75Field As Integer
        
        Private v86Field As Integer
        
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
        Public Property V4() As Integer
            Get
                Return Me.v4Field
            End Get
            Set
                Me.v4Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property V5() As Integer
            Get
                Return Me.v5Field
            End Get
            Set
                Me.v5Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property V64() As Integer
            Get
                Return Me.v64Field
            End Get
            Set
                Me.v64Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property V65() As Integer
            Get
                Return Me.v65Field
            End Get
            Set
                Me.v65Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property V75() As Integer
            Get
                Return Me.v75Field
            End Get
            Set
                Me.v75Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property V86() As Integer
            Get
                Return Me.v86Field
            End Get
            Set
                Me.v86Field = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class taxInfo
        
        ''' <summary>
        ''' Tax row collected in Taxes.tax. It mixes Long identifiers (ndx, lid), string keys, a
        ''' Date dat, a Double pay and three Single members.
        ''' </summary>
        Private ndxField As Long
        
        Private orgField As String
        
        Private grpField As String
        
        Private venField As String
        
        Private lidField As Long
        
        ''' <summary>
        ''' Unlike TransactionAuditinfo.dat, this dat is a real Date and is serialized as
        ''' xs:dateTime. When unset it is written as Date.MinValue rather than omitted.
        ''' </summary>
        Private datField As Date
        
        Private serField As String
        
        Private payField As Double
        
        ''' <summary>
        ''' exx, taxw and taxa are Single while pay is Double. Results computed in Double and
        ''' assigned here are rounded to about seven significant digits without a compile-time
        ''' warning, because Option Strict is Off.
        ''' </summary>
        Private exxField As Single
        
        Private taxwField As Single
        
        Private taxaField As Single
        
        ''' <summary>
        ''' exm is declared last here, whereas most other classes declare it first. It is therefore
        ''' written as the final element of a taxInfo, and moving it would change the element order.
        ''' </summary>
        Private exmField As String
        
        '''<remarks/>
        Public Property ndx() As Long
            Get
                Return Me.ndxField
            End Get
            Set
                Me.ndxField = value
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
        Public Property dat() As Date
            Get
                Return Me.datField
            End Get
            Set
                Me.datField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ser() As String
            Get
                Return Me.serField
            End Get
            Set
                Me.serField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pay() As Double
            Get
                Return Me.payField
            End Get
            Set
                Me.payField = value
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
        Public Property taxw() As Single
            Get
                Return Me.taxwField
            End Get
            Set
                Me.taxwField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property taxa() As Single
            Get
                Return Me.taxaField
            End Get
            Set
                Me.taxaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Taxes
        
        ''' <summary>
        ''' Container pairing a count, ntx, with the tax array of taxInfo rows. It has the same
        ''' shape as Vouchers, and the count is likewise not tied to the array length.
        ''' </summary>
        Private exmField As String
        
        Private ntxField As Integer
        
        Private taxField() As taxInfo
        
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
        Public Property ntx() As Integer
            Get
                Return Me.ntxField
            End Get
            Set
                Me.ntxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tax() As taxInfo()
            Get
                Return Me.taxField
            End Get
            Set
                Me.taxField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class transferinfo
        
        ''' <summary>
        ''' Transfer row collected in cashTransfer.trx. It holds a Date dat, string keys including
        ''' vac and mac, a Long lid and a single Double amt.
        ''' </summary>
        Private datField As Date
        
        Private orgField As String
        
        Private grpField As String
        
        Private venField As String
        
        Private lidField As Long
        
        Private vacField As String
        
        Private macField As String
        
        Private amtField As Double
        
        '''<remarks/>
        Public Property dat() As Date
            Get
                Return Me.datField
            End Get
            Set
                Me.datField = value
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
        Public Property vac() As String
            Get
                Return Me.vacField
            End Get
            Set
                Me.vacField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property mac() As String
            Get
                Return Me.macField
            End Get
            Set
                Me.macField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amt() As Double
            Get
                Return Me.amtField
            End Get
            Set
                Me.amtField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class cashTransfer
        
        ''' <summary>
        ''' Header for transferinfo rows. It repeats org, grp, ven and lid, which each row also
        ''' holds, with no consistency check between the header and its rows.
        ''' </summary>
        Private exmField As String
        
        Private orgField As String
        
        Private grpField As String
        
        Private venField As String
        
        Private lidField As Long
        
        Private ntxField As Integer
        
        ''' <summary>
        ''' Shares the property name trx with TransactionsAudit, VenueSummary and DateSummary, but
        ''' the element type differs in each. Code that handles trx must use the declaring class to
        ''' know which row type it gets.
        ''' </summary>
        Private trxField() As transferinfo
        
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
        Public Property ntx() As Integer
            Get
                Return Me.ntxField
            End Get
            Set
                Me.ntxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property trx() As transferinfo()
            Get
                Return Me.trxField
            End Get
            Set
                Me.trxField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class VenueSummaryinfo
        
        ''' <summary>
        ''' Per-ven summary row. Unlike tidinfo, tpsinfo and sptinfo, its avg is Double, so no
        ''' precision is lost when a Double average is assigned. rfd is carried here alongside amt
        ''' and pay.
        ''' </summary>
        Private venField As String
        
        Private cntField As Integer
        
        Private amtField As Double
        
        Private payField As Double
        
        Private rfdField As Double
        
        Private avgField As Double
        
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
        Public Property cnt() As Integer
            Get
                Return Me.cntField
            End Get
            Set
                Me.cntField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amt() As Double
            Get
                Return Me.amtField
            End Get
            Set
                Me.amtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pay() As Double
            Get
                Return Me.payField
            End Get
            Set
                Me.payField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rfd() As Double
            Get
                Return Me.rfdField
            End Get
            Set
                Me.rfdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property avg() As Double
            Get
                Return Me.avgField
            End Get
            Set
                Me.avgField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
    Partial Public Class VenueSummary
        
        ''' <summary>
        ''' Summary holding totals (cnt, amt, pay, rfd, avg), a count nvn and the trx array of
        ''' VenueSummaryinfo rows. Every one of these is stored as supplied.
        ''' </summary>
        Private exmField As String
        
        Private nvnField As Integer
        
        ''' <summary>
        ''' These totals are not summed from trx. With two rows whose cnt are 4 and 6, cnt here
        ''' holds whatever was assigned, not necessarily 10.
        ''' </summary>
        Private cntField As Integer
        
        Private amtField As Double
        
        Private payField As Double
        
        Private rfdField As Double
        
        ''' <summary>
        ''' avg is stored, not calculated. A caller that derives it as amt / cnt must handle cnt =
        ''' 0, which yields Infinity or NaN in Double arithmetic.
        ''' </summary>
        Private avgField As Double
        
        Private trxField() As VenueSummaryinfo
        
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
        Public Property nvn() As Integer
            Get
                Return Me.nvnField
            End Get
            Set
                Me.nvnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cnt() As Integer
            Get
                Return Me.cntField
            End Get
            Set
                Me.cntField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amt() As Double
            Get
                Return Me.amtField
            End Get
            Set
                Me.amtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pay() As Double
            Get
                Return Me.payField
            End Get
            Set
                Me.payField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rfd() As Double
            Get
                Return Me.rfdField
            End Get
            Set
                Me.rfdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property avg() As Double
            Get
                Return Me.avgField
            End Get
            Set
                Me.avgField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property trx() As VenueSummaryinfo()
            Get
                Return Me.trxField
            End Get
            Set
                Me.trxField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class DateSummaryinfo
        
        ''' <summary>
        ''' Per-date summary row. dat is a String, not a Date, and exr is Double here, whereas
        ''' DateSummary declares its own exr as Single.
        ''' </summary>
        Private datField As String
        
        Private curField As String
        
        Private cntField As Integer
        
        Private amtField As Double
        
        Private payField As Double
        
        Private rfdField As Double
        
        Private avgField As Double
        
        ''' <summary>
        ''' Storing a row's exr into DateSummary.exr narrows Double to Single implicitly under
        ''' Option Strict Off. That keeps about seven significant digits.
        ''' </summary>
        Private exrField As Double
        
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
        Public Property cur() As String
            Get
                Return Me.curField
            End Get
            Set
                Me.curField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cnt() As Integer
            Get
                Return Me.cntField
            End Get
            Set
                Me.cntField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amt() As Double
            Get
                Return Me.amtField
            End Get
            Set
                Me.amtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pay() As Double
            Get
                Return Me.payField
            End Get
            Set
                Me.payField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rfd() As Double
            Get
                Return Me.rfdField
            End Get
            Set
                Me.rfdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property avg() As Double
            Get
                Return Me.avgField
            End Get
            Set
                Me.avgField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property exr() As Double
            Get
                Return Me.exrField
            End Get
            Set
                Me.exrField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class DateSummary
        
        ''' <summary>
        ''' Summary holding totals, three Single values (exr, exz, exy), a Double axr, a curMisMatch
        ''' flag and the trx array of DateSummaryinfo rows. None of these is derived from the rows.
        ''' </summary>
        Private exmField As String
        
        Private nvnField As Integer
        
        Private cntField As Integer
        
        ''' <summary>
        ''' exr, exz and exy are Single while axr is Double. Arithmetic mixing them is carried out
        ''' in Double, but reading any of the three back gives only Single precision.
        ''' </summary>
        Private exrField As Single
        
        Private exzField As Single
        
        Private exyField As Single
        
        Private amtField As Double
        
        Private payField As Double
        
        Private rfdField As Double
        
        Private avgField As Double
        
        Private axrField As Double
        
        ''' <summary>
        ''' Same flag as DayReport.curMisMatch, with the same default of False and the same
        ''' behaviour of always being written. Nothing here compares cur across trx rows to set it.
        ''' </summary>
        Private curMisMatchField As Boolean
        
        ''' <summary>
        ''' Serialized as a trx wrapper holding DateSummaryinfo children. The getter returns this
        ''' same array reference, so edits made through it change the summary.
        ''' </summary>
        Private trxField() As DateSummaryinfo
        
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
        Public Property nvn() As Integer
            Get
                Return Me.nvnField
            End Get
            Set
                Me.nvnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cnt() As Integer
            Get
                Return Me.cntField
            End Get
            Set
                Me.cntField = value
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
        Public Property exz() As Single
            Get
                Return Me.exzField
            End Get
            Set
                Me.exzField = value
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
        Public Property amt() As Double
            Get
                Return Me.amtField
            End Get
            Set
                Me.amtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pay() As Double
            Get
                Return Me.payField
            End Get
            Set
                Me.payField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rfd() As Double
            Get
                Return Me.rfdField
            End Get
            Set
                Me.rfdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property avg() As Double
            Get
                Return Me.avgField
            End Get
            Set
                Me.avgField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property axr() As Double
            Get
                Return Me.axrField
            End Get
            Set
                Me.axrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property curMisMatch() As Boolean
            Get
                Return Me.curMisMatchField
            End Get
            Set
                Me.curMisMatchField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property trx() As DateSummaryinfo()
            Get
                Return Me.trxField
            End Get
            Set
                ' Stores the given array, or Nothing, as is. Neither nvn nor cnt is updated to
                ' match it.
                Me.trxField = value
            End Set
        End Property
    End Class
    
End Namespace
