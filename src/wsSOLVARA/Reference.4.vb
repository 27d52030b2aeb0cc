Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsSOLVARA
    
    ''' <summary>
    ''' One entry of VenueStatus.ven. XmlSerializer binds each public read/write property to a child
    ''' element with the same case-sensitive name, in the namespace set by XmlTypeAttribute.
    ''' Renaming a property changes the element it reads and writes. An incoming element with no
    ''' matching property is skipped without error. No class here declares a constructor, so the
    ''' implicit parameterless one exists, which XmlSerializer requires. Adding a constructor with
    ''' parameters means also declaring a parameterless one. DebuggerStepThroughAttribute makes
    ''' step-into pass over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class venuestatusinfo
        
        ''' <summary>
        ''' SerializableAttribute serializes these private fields by name. Renaming one breaks
        ''' reading data written under the old name, even though the XML element names stay the
        ''' same.
        ''' </summary>
        Private lidField As Long
        
        ''' <summary>
        ''' ven here holds one String, while VenueStatus.ven holds an array of this class, so the
        ''' same element name carries text at this level and a list one level up. Nothing in this
        ''' class trims or changes case, so matching ven against Transactions.ven or Voucher.ven
        ''' compares the exact text as received.
        ''' </summary>
        Private venField As String
        
        ''' <summary>
        ''' bal here is a Double, while transactioninfo.bal is a String. Moving a value between the
        ''' two requires parsing or formatting it.
        ''' </summary>
        Private balField As Double
        
        ''' <summary>
        ''' cid is declared Long in every class here that has it, so values move between
        ''' venuestatusinfo, Transactions, transactioninfo and Voucher with no conversion. A range
        ''' check is needed only when narrowing it to Integer.
        ''' </summary>
        Private cidField As Long
        
        ''' <summary>
        ''' Double elements are read in XML's culture-independent number format, so the text must
        ''' use a dot for decimals. 12.5 reads as 12.5, while 12,5 fails the whole response.
        ''' Exponent forms such as 1E3 are accepted and read as 1000.
        ''' </summary>
        Private totField As Double
        
        ''' <summary>
        ''' Integer elements accept only -2147483648 to 2147483647. A larger or non-numeric value
        ''' makes deserialization of the whole response fail, not just this field.
        ''' </summary>
        Private cntField As Integer
        
        ''' <summary>
        ''' act, res and sld are Double, while cna, cnr and cns are Integer, and the declarations
        ''' alternate between them. No code here ties one member to its neighbour, so cna being 0
        ''' says nothing about act, and the reverse holds too.
        ''' </summary>
        Private actField As Double
        
        Private cnaField As Integer
        
        ''' <summary>
        ''' Double elements also accept INF, -INF and NaN. NaN never equals itself, so res = res is
        ''' False for it, and adding it to a running total makes the total NaN. Test with
        ''' Double.IsNaN before comparing or summing.
        ''' </summary>
        Private resField As Double
        
        Private cnrField As Integer
        
        Private sldField As Double
        
        ''' <summary>
        ''' Adding cnt, cna, cnr and cns in Integer arithmetic throws OverflowException once the sum
        ''' passes 2147483647, because VB checks integer overflow unless told not to. When summing
        ''' across many entries, widen each value to Long first.
        ''' </summary>
        Private cnsField As Integer
        
        ''' <summary>
        ''' Value-type properties have no matching Specified flag. The serializer therefore always
        ''' writes them, and a missing element reads back as 0. An absent value and a real 0 cannot
        ''' be told apart.
        ''' </summary>
        Public Property lid() As Long
            Get
                ' Getters return the stored field and compute nothing. Reading a property any
                ' number of times has no side effect and gives the same value until a setter or
                ' the serializer changes it.
                Return Me.lidField
            End Get
            Set
                ' Setters store the value without any check, so negative counts or amounts pass
                ' through unchanged.
                Me.lidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String property reads as Nothing when its element is missing and as an empty string
        ''' when the element is present but empty. A Nothing value is left out of outgoing XML
        ''' rather than sent empty.
        ''' </summary>
        Public Property ven() As String
            Get
                ' Returns Nothing when ven was never set or its element was absent. Calling a
                ' String method such as Trim on the result therefore needs a Nothing check first,
                ' or a NullReferenceException follows.
                Return Me.venField
            End Get
            Set
                Me.venField = value
            End Set
        End Property
        
        ''' <summary>
        ''' When written out, bal goes through XmlConvert's round-trip format, so a value such as
        ''' 0.1 is sent in a form that reads back as the same Double. Formatting it for display is a
        ''' separate step that this class does not do.
        ''' </summary>
        Public Property bal() As Double
            Get
                Return Me.balField
            End Get
            Set
                Me.balField = value
            End Set
        End Property
        
        Public Property cid() As Long
            Get
                Return Me.cidField
            End Get
            Set
                Me.cidField = value
            End Set
        End Property
        
        Public Property tot() As Double
            Get
                Return Me.totField
            End Get
            Set
                Me.totField = value
            End Set
        End Property
        
        ''' <summary>
        ''' There is no locking anywhere in this class. If one instance is shared across threads and
        ''' any of them writes to it, callers must synchronise access themselves.
        ''' </summary>
        Public Property cnt() As Integer
            Get
                Return Me.cntField
            End Get
            Set
                Me.cntField = value
            End Set
        End Property
        
        Public Property act() As Double
            Get
                Return Me.actField
            End Get
            Set
                Me.actField = value
            End Set
        End Property
        
        Public Property cna() As Integer
            Get
                Return Me.cnaField
            End Get
            Set
                Me.cnaField = value
            End Set
        End Property
        
        Public Property res() As Double
            Get
                Return Me.resField
            End Get
            Set
                Me.resField = value
            End Set
        End Property
        
        Public Property cnr() As Integer
            Get
                Return Me.cnrField
            End Get
            Set
                Me.cnrField = value
            End Set
        End Property
        
        Public Property sld() As Double
            Get
                Return Me.sldField
            End Get
            Set
                Me.sldField = value
            End Set
        End Property
        
        Public Property cns() As Integer
            Get
                Return Me.cnsField
            End Get
            Set
                Me.cnsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Envelope with four header strings, the Integer nvn and the ven array of venuestatusinfo. nvn
    ''' is a separate value that this class never checks against ven.Length, so loops should be
    ''' bounded by the array, not by nvn.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class VenueStatus
        
        ''' <summary>
        ''' exm, cmy, org and grp are strings stored as received. Nothing links them to the members
        ''' of the same name in Transactions, transactioninfo or Voucher, so matching across classes
        ''' means comparing the exact text.
        ''' </summary>
        Private exmField As String
        
        Private cmyField As String
        
        Private orgField As String
        
        Private grpField As String
        
        ''' <summary>
        ''' Assigning ven does not touch nvn. Code that builds an outgoing VenueStatus must set nvn
        ''' itself, for example to 3 after assigning a three-item array, or the message carries 0.
        ''' </summary>
        Private nvnField As Integer
        
        ''' <summary>
        ''' Each array item is read from and written to an element named after the item type, here
        ''' venuestatusinfo, because no XmlArrayItemAttribute overrides it. Renaming that class
        ''' changes the item element name. If the wrapper element is absent, the array stays
        ''' Nothing. A wrapper with no items gives a zero-length array. Check for Nothing before
        ''' reading Length.
        ''' </summary>
        Private venField() As venuestatusinfo
        
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        Public Property cmy() As String
            Get
                Return Me.cmyField
            End Get
            Set
                Me.cmyField = value
            End Set
        End Property
        
        Public Property org() As String
            Get
                Return Me.orgField
            End Get
            Set
                Me.orgField = value
            End Set
        End Property
        
        Public Property grp() As String
            Get
                Return Me.grpField
            End Get
            Set
                Me.grpField = value
            End Set
        End Property
        
        Public Property nvn() As Integer
            Get
                Return Me.nvnField
            End Get
            Set
                Me.nvnField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored array itself, not a copy, so changing an element through
        ''' the result changes this object. The setter keeps a reference to the caller's array in
        ''' the same way.
        ''' </summary>
        Public Property ven() As venuestatusinfo()
            Get
                ' May return Nothing, and may also return an array with Nothing entries, since an
                ' item element marked xsi:nil reads back as Nothing. A loop over ven needs to test
                ' each item as well as the array.
                Return Me.venField
            End Get
            Set
                ' Assigning Nothing here makes the serializer leave the ven wrapper out of
                ' outgoing XML, while a zero-length array writes an empty wrapper. On reading, the
                ' first gives Nothing and the second gives an empty array.
                Me.venField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Envelope for the trx list of transactioninfo, with header strings, lid, cid, ntx and
    ''' curMisMatch. Each transactioninfo carries its own lid and cid too, and nothing here checks
    ''' that they agree with these.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class Transactions
        
        Private exmField As String
        
        Private cmyField As String
        
        Private orgField As String
        
        Private grpField As String
        
        ''' <summary>
        ''' ven is a String here, as in venuestatusinfo and Voucher. Each class gets its own element
        ''' binding, so the array-typed VenueStatus.ven causes no clash with this one during
        ''' serialization.
        ''' </summary>
        Private venField As String
        
        Private lidField As Long
        
        ''' <summary>
        ''' Long covers up to 9223372036854775807. Converting cid to an Integer with CInt throws
        ''' OverflowException above 2147483647.
        ''' </summary>
        Private cidField As Long
        
        ''' <summary>
        ''' ntx is not derived from trx. After assigning a trx array of 5 rows, ntx keeps its
        ''' earlier value until the caller sets it to 5.
        ''' </summary>
        Private ntxField As Integer
        
        ''' <summary>
        ''' Boolean elements accept true, false, 1 and 0; any other text fails deserialization. A
        ''' missing element leaves False.
        ''' </summary>
        Private curMisMatchField As Boolean
        
        ''' <summary>
        ''' Nothing when the trx element is absent. ntx is never checked against the array length.
        ''' </summary>
        Private trxField() As transactioninfo
        
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        Public Property cmy() As String
            Get
                Return Me.cmyField
            End Get
            Set
                Me.cmyField = value
            End Set
        End Property
        
        Public Property org() As String
            Get
                Return Me.orgField
            End Get
            Set
                Me.orgField = value
            End Set
        End Property
        
        Public Property grp() As String
            Get
                Return Me.grpField
            End Get
            Set
                Me.grpField = value
            End Set
        End Property
        
        Public Property ven() As String
            Get
                Return Me.venField
            End Get
            Set
                Me.venField = value
            End Set
        End Property
        
        Public Property lid() As Long
            Get
                Return Me.lidField
            End Get
            Set
                Me.lidField = value
            End Set
        End Property
        
        Public Property cid() As Long
            Get
                Return Me.cidField
            End Get
            Set
                Me.cidField = value
            End Set
        End Property
        
        Public Property ntx() As Integer
            Get
                Return Me.ntxField
            End Get
            Set
                Me.ntxField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only the serializer or a caller sets this flag. No member of this class reads or
        ''' computes it from trx, so it holds whatever value the sender wrote, or False by default.
        ''' </summary>
        Public Property curMisMatch() As Boolean
            Get
                Return Me.curMisMatchField
            End Get
            Set
                Me.curMisMatchField = value
            End Set
        End Property
        
        Public Property trx() As transactioninfo()
            Get
                ' The getter hands out the stored array. Sorting it with Array.Sort therefore
                ' reorders the rows inside this object too. Clone the array first to keep the
                ' received order, noting that Clone makes a shallow copy whose rows are still
                ' shared.
                Return Me.trxField
            End Get
            Set
                Me.trxField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One transaction row. It repeats the header strings exm, cmy, org and grp from Transactions,
    ''' so each row carries them as well. Similar names have mixed types: dol, amt, pay, rfd, tot,
    ''' cmt, stx and wtx are Double, bal is String, and exr is Single.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class transactioninfo
        
        ''' <summary>
        ''' exm, cmy, org and grp repeat on every row. When rows from one Transactions are
        ''' regrouped, these values travel with each row, and nothing checks that they still match
        ''' the envelope they came from.
        ''' </summary>
        Private exmField As String
        
        Private cmyField As String
        
        Private orgField As String
        
        Private grpField As String
        
        Private lidField As Long
        
        ''' <summary>
        ''' tlr is an Integer. An element holding a decimal such as 3.0 does not parse as an
        ''' integer, and, like non-numeric text, it stops the whole response from deserializing.
        ''' </summary>
        Private tlrField As Integer
        
        Private venField As String
        
        ''' <summary>
        ''' tid, trk and ser are Strings. If they carry digits, ordering them by string comparison
        ''' puts "10" before "9", so convert them before any numeric ordering.
        ''' </summary>
        Private tidField As String
        
        Private trkField As String
        
        Private serField As String
        
        ''' <summary>
        ''' dat, btm, rtm, cdt and ctm are plain strings. The serializer neither checks nor converts
        ''' their format, so any date or time parsing is left to whoever reads them.
        ''' </summary>
        Private datField As String
        
        Private btmField As String
        
        Private sigField As String
        
        Private racField As Integer
        
        ''' <summary>
        ''' Single keeps about 7 significant digits, so 1234.5678 reads back as 1234.568. Copying
        ''' exr into a Double does not bring the lost digits back.
        ''' </summary>
        Private exrField As Single
        
        ''' <summary>
        ''' Double is binary floating point: 0.1 + 0.2 gives 0.30000000000000004. Totals built from
        ''' dol, amt, pay, rfd, tot or cmt need rounding before they are compared or printed.
        ''' </summary>
        Private dolField As Double
        
        ''' <summary>
        ''' won is an Integer among Double members. In VB, won / 2 for 7 gives 3.5 as a Double,
        ''' while won \ 2 gives the integer 3, so pick the operator with care when splitting it.
        ''' </summary>
        Private wonField As Integer
        
        Private tpsField As String
        
        Private boxField As String
        
        Private txtField As String
        
        ''' <summary>
        ''' cur is a String stored as received. No member of this class combines it with exr or with
        ''' any of the Double members, so any conversion between values is left to the code that
        ''' reads them.
        ''' </summary>
        Private curField As String
        
        ''' <summary>
        ''' Math.Round uses banker's rounding by default, so Math.Round(2.5) gives 2 and
        ''' Math.Round(3.5) gives 4. Pass MidpointRounding.AwayFromZero when rounding amt, pay, rfd,
        ''' tot or cmt for output.
        ''' </summary>
        Private amtField As Double
        
        Private payField As Double
        
        Private rfdField As Double
        
        ''' <summary>
        ''' Math.Round(2.675, 2) gives 2.67, not 2.68, because 2.675 is held as a binary value
        ''' slightly below it. Rounding any Double here can therefore differ from the decimal figure
        ''' shown. CDec(2.675) gives exactly 2.675 to round from.
        ''' </summary>
        Private totField As Double
        
        Private cmtField As Double
        
        ''' <summary>
        ''' rtm, cdt and ctm are Strings like dat and btm. DateTime.Parse uses the current culture,
        ''' so 03/04 reads as March 4 under en-US and as April 3 under en-GB. ParseExact with a
        ''' fixed culture gives the same result on every machine.
        ''' </summary>
        Private rtmField As String
        
        Private cdtField As String
        
        Private ctmField As String
        
        Private stsField As String
        
        ''' <summary>
        ''' flg is an Integer both here and in Voucher, so values pass between the two without
        ''' conversion. It is stored with no range check.
        ''' </summary>
        Private flgField As Integer
        
        Private sptField As String
        
        Private clrField As Integer
        
        ''' <summary>
        ''' ldx is Long, while tlr and rac are Integer. An expression that mixes ldx with an Integer
        ''' widens to Long, so overflow arises only past the Long range.
        ''' </summary>
        Private ldxField As Long
        
        Private vnsField As String
        
        Private cidField As Long
        
        Private cntField As Integer
        
        ''' <summary>
        ''' This bal is a String, unlike the Double bal in venuestatusinfo and Voucher. Parse it
        ''' with an explicit culture: Double.Parse under en-US reads "1,5" as 15, because the comma
        ''' is taken as a group separator.
        ''' </summary>
        Private balField As String
        
        Private w2gField As Integer
        
        ''' <summary>
        ''' stx and wtx are Doubles kept apart from amt, pay, rfd, tot and cmt. Nothing in this
        ''' class derives any of these members from another, so a total built from them must be
        ''' computed by the reader.
        ''' </summary>
        Private stxField As Double
        
        Private wtxField As Double
        
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        Public Property cmy() As String
            Get
                Return Me.cmyField
            End Get
            Set
                Me.cmyField = value
            End Set
        End Property
        
        Public Property org() As String
            Get
                Return Me.orgField
            End Get
            Set
                Me.orgField = value
            End Set
        End Property
        
        Public Property grp() As String
            Get
                Return Me.grpField
            End Get
            Set
                Me.grpField = value
            End Set
        End Property
        
        Public Property lid() As Long
            Get
                Return Me.lidField
            End Get
            Set
                Me.lidField = value
            End Set
        End Property
        
        Public Property tlr() As Integer
            Get
                Return Me.tlrField
            End Get
            Set
                Me.tlrField = value
            End Set
        End Property
        
        Public Property ven() As String
            Get
                Return Me.venField
            End Get
            Set
                Me.venField = value
            End Set
        End Property
        
        Public Property tid() As String
            Get
                Return Me.tidField
            End Get
            Set
                Me.tidField = value
            End Set
        End Property
        
        Public Property trk() As String
            Get
                Return Me.trkField
            End Get
            Set
                Me.trkField = value
            End Set
        End Property
        
        Public Property ser() As String
            Get
                Return Me.serField
            End Get
            Set
                Me.serField = value
            End Set
        End Property
        
        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set
                Me.datField = value
            End Set
        End Property
        
        Public Property btm() As String
            Get
                Return Me.btmField
            End Get
            Set
                Me.btmField = value
            End Set
        End Property
        
        Public Property sig() As String
            Get
                Return Me.sigField
            End Get
            Set
                Me.sigField = value
            End Set
        End Property
        
        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning a Double to exr needs CSng under Option Strict On, and the value is cut to
        ''' Single precision. CDbl(0.1F) then gives about 0.100000001490116 rather than 0.1.
        ''' </summary>
        Public Property exr() As Single
            Get
                Return Me.exrField
            End Get
            Set
                Me.exrField = value
            End Set
        End Property
        
        Public Property dol() As Double
            Get
                Return Me.dolField
            End Get
            Set
                Me.dolField = value
            End Set
        End Property
        
        Public Property won() As Integer
            Get
                Return Me.wonField
            End Get
            Set
                Me.wonField = value
            End Set
        End Property
        
        Public Property tps() As String
            Get
                Return Me.tpsField
            End Get
            Set
                Me.tpsField = value
            End Set
        End Property
        
        Public Property box() As String
            Get
                Return Me.boxField
            End Get
            Set
                Me.boxField = value
            End Set
        End Property
        
        Public Property txt() As String
            Get
                Return Me.txtField
            End Get
            Set
                Me.txtField = value
            End Set
        End Property
        
        Public Property cur() As String
            Get
                Return Me.curField
            End Get
            Set
                Me.curField = value
            End Set
        End Property
        
        Public Property amt() As Double
            Get
                Return Me.amtField
            End Get
            Set
                Me.amtField = value
            End Set
        End Property
        
        Public Property pay() As Double
            Get
                Return Me.payField
            End Get
            Set
                Me.payField = value
            End Set
        End Property
        
        Public Property rfd() As Double
            Get
                Return Me.rfdField
            End Get
            Set
                Me.rfdField = value
            End Set
        End Property
        
        Public Property tot() As Double
            Get
                Return Me.totField
            End Get
            Set
                Me.totField = value
            End Set
        End Property
        
        Public Property cmt() As Double
            Get
                Return Me.cmtField
            End Get
            Set
                Me.cmtField = value
            End Set
        End Property
        
        Public Property rtm() As String
            Get
                Return Me.rtmField
            End Get
            Set
                Me.rtmField = value
            End Set
        End Property
        
        Public Property cdt() As String
            Get
                Return Me.cdtField
            End Get
            Set
                Me.cdtField = value
            End Set
        End Property
        
        Public Property ctm() As String
            Get
                Return Me.ctmField
            End Get
            Set
                Me.ctmField = value
            End Set
        End Property
        
        Public Property sts() As String
            Get
                Return Me.stsField
            End Get
            Set
                Me.stsField = value
            End Set
        End Property
        
        Public Property flg() As Integer
            Get
                Return Me.flgField
            End Get
            Set
                Me.flgField = value
            End Set
        End Property
        
        Public Property spt() As String
            Get
                Return Me.sptField
            End Get
            Set
                Me.sptField = value
            End Set
        End Property
        
        Public Property clr() As Integer
            Get
                Return Me.clrField
            End Get
            Set
                Me.clrField = value
            End Set
        End Property
        
        Public Property ldx() As Long
            Get
                Return Me.ldxField
            End Get
            Set
                Me.ldxField = value
            End Set
        End Property
        
        Public Property vns() As String
            Get
                Return Me.vnsField
            End Get
            Set
                Me.vnsField = value
            End Set
        End Property
        
        Public Property cid() As Long
            Get
                Return Me.cidField
            End Get
            Set
                Me.cidField = value
            End Set
        End Property
        
        Public Property cnt() As Integer
            Get
                Return Me.cntField
            End Get
            Set
                Me.cntField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because bal is a String, an outgoing value is sent exactly as the caller formatted it.
        ''' Double.ToString under a comma-decimal culture sends 1,5 instead of 1.5, so build it with
        ''' ToString(CultureInfo.InvariantCulture).
        ''' </summary>
        Public Property bal() As String
            Get
                Return Me.balField
            End Get
            Set
                Me.balField = value
            End Set
        End Property
        
        Public Property w2g() As Integer
            Get
                Return Me.w2gField
            End Get
            Set
                Me.w2gField = value
            End Set
        End Property
        
        Public Property stx() As Double
            Get
                Return Me.stxField
            End Get
            Set
                Me.stxField = value
            End Set
        End Property
        
        Public Property wtx() As Double
            Get
                Return Me.wtxField
            End Get
            Set
                Me.wtxField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same members as resultsinfo plus img. Code that copies between the two types has to handle
    ''' img on its own. dol, win, plc, shw and pay are strings here, whereas transactioninfo.dol and
    ''' transactioninfo.pay are Double.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class raceresultinfo
        
        ''' <summary>
        ''' srt, rac and fin are the only Integer members here; the other sixteen are Strings.
        ''' Sorting by srt orders 9 before 10 as numbers, while sorting by a String member such as
        ''' tid puts "10" first.
        ''' </summary>
        Private srtField As Integer
        
        Private datField As String
        
        Private tidField As String
        
        Private tcdField As String
        
        Private racField As Integer
        
        Private sigField As String
        
        Private sptField As String
        
        Private trkField As String
        
        Private tpsField As String
        
        Private tplField As String
        
        ''' <summary>
        ''' dol is a String. Double.TryParse with NumberStyles.Float and
        ''' CultureInfo.InvariantCulture returns False and gives 0 for text that is not a number.
        ''' CDbl instead throws on such text and reads the digits by the current culture.
        ''' </summary>
        Private dolField As String
        
        Private txtField As String
        
        Private namField As String
        
        Private imgField As String
        
        ''' <summary>
        ''' fin is an Integer like srt and rac, so a missing fin reads as 0.
        ''' </summary>
        Private finField As Integer
        
        ''' <summary>
        ''' win, plc, shw and pay are Strings, so comparing two of them with &lt; orders them as
        ''' text: "10.00" sorts before "9.00". Parse both sides before any numeric comparison.
        ''' </summary>
        Private winField As String
        
        Private plcField As String
        
        Private shwField As String
        
        Private payField As String
        
        Public Property srt() As Integer
            Get
                Return Me.srtField
            End Get
            Set
                Me.srtField = value
            End Set
        End Property
        
        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set
                Me.datField = value
            End Set
        End Property
        
        Public Property tid() As String
            Get
                Return Me.tidField
            End Get
            Set
                Me.tidField = value
            End Set
        End Property
        
        Public Property tcd() As String
            Get
                Return Me.tcdField
            End Get
            Set
                Me.tcdField = value
            End Set
        End Property
        
        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property
        
        Public Property sig() As String
            Get
                Return Me.sigField
            End Get
            Set
                Me.sigField = value
            End Set
        End Property
        
        Public Property spt() As String
            Get
                Return Me.sptField
            End Get
            Set
                Me.sptField = value
            End Set
        End Property
        
        Public Property trk() As String
            Get
                Return Me.trkField
            End Get
            Set
                Me.trkField = value
            End Set
        End Property
        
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
        
        Public Property dol() As String
            Get
                Return Me.dolField
            End Get
            Set
                Me.dolField = value
            End Set
        End Property
        
        Public Property txt() As String
            Get
                Return Me.txtField
            End Get
            Set
                Me.txtField = value
            End Set
        End Property
        
        Public Property nam() As String
            Get
                Return Me.namField
            End Get
            Set
                Me.namField = value
            End Set
        End Property
        
        Public Property img() As String
            Get
                Return Me.imgField
            End Get
            Set
                Me.imgField = value
            End Set
        End Property
        
        Public Property fin() As Integer
            Get
                Return Me.finField
            End Get
            Set
                Me.finField = value
            End Set
        End Property
        
        Public Property win() As String
            Get
                Return Me.winField
            End Get
            Set
                Me.winField = value
            End Set
        End Property
        
        Public Property plc() As String
            Get
                Return Me.plcField
            End Get
            Set
                Me.plcField = value
            End Set
        End Property
        
        Public Property shw() As String
            Get
                Return Me.shwField
            End Get
            Set
                Me.shwField = value
            End Set
        End Property
        
        Public Property pay() As String
            Get
                Return Me.payField
            End Get
            Set
                Me.payField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Envelope holding the Integers nre and rac and the res array of raceresultinfo. Neither
    ''' Integer is checked against res.Length, and res is Nothing when its element is absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class RaceResult
        
        Private exmField As String
        
        ''' <summary>
        ''' nre and rac are plain Integers set by the serializer or a caller. Assigning res changes
        ''' neither of them, so an outgoing RaceResult needs them set separately.
        ''' </summary>
        Private nreField As Integer
        
        ''' <summary>
        ''' rac appears both here and on each raceresultinfo item in res. Nothing checks that an
        ''' item's rac equals this one, so filtering by rac must look at the items themselves.
        ''' </summary>
        Private racField As Integer
        
        Private resField() As raceresultinfo
        
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        Public Property nre() As Integer
            Get
                Return Me.nreField
            End Get
            Set
                Me.nreField = value
            End Set
        End Property
        
        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The items keep the order in which their elements appeared, since nothing here sorts or
        ''' filters them. Code that expects them ordered by srt has to sort them itself.
        ''' </summary>
        Public Property res() As raceresultinfo()
            Get
                Return Me.resField
            End Get
            Set
                Me.resField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One entry of matchEventInfo.mri. dv2, tk2, gr2 and ne2 have the same types as dvn, tks, grs
    ''' and net. They are separate elements, and nothing in this class links one set to the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class matchRaceInfo
        
        Private exmField As String
        
        Private tcdField As String
        
        Private datField As String
        
        Private tidField As String
        
        Private lteField As String
        
        Private racField As Integer
        
        Private tpsField As String
        
        Private mtcField As Integer
        
        ''' <summary>
        ''' tam and tbm are Strings paired with the Integers tas and tbs. A missing tam reads as
        ''' Nothing while a missing tas reads as 0, so the two halves of a pair can be absent in
        ''' different ways and need different checks.
        ''' </summary>
        Private tamField As String
        
        ''' <summary>
        ''' tas and tbs are Integer while tam and tbm are String. A missing tas or tbs reads as 0,
        ''' the same as a real 0.
        ''' </summary>
        Private tasField As Integer
        
        Private tbmField As String
        
        Private tbsField As Integer
        
        ''' <summary>
        ''' dvn, grs and net are Doubles, so comparing two of them with = can fail after arithmetic.
        ''' Compare with a tolerance such as Math.Abs(a - b) &lt; 0.005 when two decimal places
        ''' matter.
        ''' </summary>
        Private dvnField As Double
        
        ''' <summary>
        ''' tks and tk2 are Integers, so a missing element reads as 0. Dividing grs by tks when tks
        ''' is 0 gives Infinity, not an exception, because floating-point division by zero does not
        ''' throw.
        ''' </summary>
        Private tksField As Integer
        
        Private comField As String
        
        Private grsField As Double
        
        Private netField As Double
        
        Private dv2Field As Double
        
        Private tk2Field As Integer
        
        Private gr2Field As Double
        
        Private ne2Field As Double
        
        ''' <summary>
        ''' sts is a String here and in transactioninfo. Neither class restricts its values, so any
        ''' set of allowed values is defined outside these classes.
        ''' </summary>
        Private stsField As String
        
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        Public Property tcd() As String
            Get
                Return Me.tcdField
            End Get
            Set
                Me.tcdField = value
            End Set
        End Property
        
        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set
                Me.datField = value
            End Set
        End Property
        
        Public Property tid() As String
            Get
                Return Me.tidField
            End Get
            Set
                Me.tidField = value
            End Set
        End Property
        
        Public Property lte() As String
            Get
                Return Me.lteField
            End Get
            Set
                Me.lteField = value
            End Set
        End Property
        
        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property
        
        Public Property tps() As String
            Get
                Return Me.tpsField
            End Get
            Set
                Me.tpsField = value
            End Set
        End Property
        
        Public Property mtc() As Integer
            Get
                Return Me.mtcField
            End Get
            Set
                Me.mtcField = value
            End Set
        End Property
        
        Public Property tam() As String
            Get
                Return Me.tamField
            End Get
            Set
                Me.tamField = value
            End Set
        End Property
        
        Public Property tas() As Integer
            Get
                Return Me.tasField
            End Get
            Set
                Me.tasField = value
            End Set
        End Property
        
        Public Property tbm() As String
            Get
                Return Me.tbmField
            End Get
            Set
                Me.tbmField = value
            End Set
        End Property
        
        Public Property tbs() As Integer
            Get
                Return Me.tbsField
            End Get
            Set
                Me.tbsField = value
            End Set
        End Property
        
        Public Property dvn() As Double
            Get
                Return Me.dvnField
            End Get
            Set
                Me.dvnField = value
            End Set
        End Property
        
        Public Property tks() As Integer
            Get
                Return Me.tksField
            End Get
            Set
                Me.tksField = value
            End Set
        End Property
        
        Public Property com() As String
            Get
                Return Me.comField
            End Get
            Set
                Me.comField = value
            End Set
        End Property
        
        Public Property grs() As Double
            Get
                Return Me.grsField
            End Get
            Set
                Me.grsField = value
            End Set
        End Property
        
        Public Property net() As Double
            Get
                Return Me.netField
            End Get
            Set
                Me.netField = value
            End Set
        End Property
        
        Public Property dv2() As Double
            Get
                Return Me.dv2Field
            End Get
            Set
                Me.dv2Field = value
            End Set
        End Property
        
        Public Property tk2() As Integer
            Get
                Return Me.tk2Field
            End Get
            Set
                Me.tk2Field = value
            End Set
        End Property
        
        Public Property gr2() As Double
            Get
                Return Me.gr2Field
            End Get
            Set
                Me.gr2Field = value
            End Set
        End Property
        
        Public Property ne2() As Double
            Get
                Return Me.ne2Field
            End Get
            Set
                Me.ne2Field = value
            End Set
        End Property
        
        Public Property sts() As String
            Get
                Return Me.stsField
            End Get
            Set
                Me.stsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Middle level of the soccer tree: SoccerResults.mei holds these, and each one holds
    ''' matchRaceInfo items in mri. Any level can be Nothing, so walking down from SoccerResults
    ''' needs a check at mei and again at mri.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class matchEventInfo
        
        Private exmField As String
        
        ''' <summary>
        ''' dat is a String here and on each matchRaceInfo in mri. Nothing ties an item's dat to
        ''' this one, and neither is parsed as a date.
        ''' </summary>
        Private datField As String
        
        ''' <summary>
        ''' Assigning mri leaves nri unchanged. An outgoing event needs nri set separately, and
        ''' readers should bound their loops by mri.Length rather than by nri.
        ''' </summary>
        Private nriField As Integer
        
        Private mriField() As matchRaceInfo
        
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set
                Me.datField = value
            End Set
        End Property
        
        Public Property nri() As Integer
            Get
                Return Me.nriField
            End Get
            Set
                Me.nriField = value
            End Set
        End Property
        
        ''' <summary>
        ''' To count every matchRaceInfo under a SoccerResults, sum mri.Length over the events and
        ''' treat a Nothing mri as 0. Events holding 2, Nothing and 3 items give a total of 5.
        ''' </summary>
        Public Property mri() As matchRaceInfo()
            Get
                Return Me.mriField
            End Get
            Set
                Me.mriField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Top of the SoccerResults, matchEventInfo, matchRaceInfo tree. nei is never checked against
    ''' mei.Length.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class SoccerResults
        
        Private exmField As String
        
        ''' <summary>
        ''' nei is filled from its own element. If mei holds 4 events while nei reads 0, a loop
        ''' bounded by nei visits none of them.
        ''' </summary>
        Private neiField As Integer
        
        Private meiField() As matchEventInfo
        
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        Public Property nei() As Integer
            Get
                Return Me.neiField
            End Get
            Set
                Me.neiField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored array. Writing mei(0) = other through the result changes this object,
        ''' while assigning a new array through the setter replaces the reference this object holds.
        ''' </summary>
        Public Property mei() As matchEventInfo()
            Get
                Return Me.meiField
            End Get
            Set
                Me.meiField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Item type of racesInfo.res. It has the same members as raceresultinfo except img.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class resultsinfo
        
        ''' <summary>
        ''' resultsinfo and raceresultinfo share no base class, so neither can be passed where the
        ''' other is expected, and DirectCast between them does not compile. Moving data across
        ''' means copying each member by name.
        ''' </summary>
        Private srtField As Integer
        
        Private datField As String
        
        Private tidField As String
        
        Private tcdField As String
        
        Private racField As Integer
        
        Private sigField As String
        
        Private sptField As String
        
        Private trkField As String
        
        Private tpsField As String
        
        Private tplField As String
        
        Private dolField As String
        
        Private txtField As String
        
        Private namField As String
        
        ''' <summary>
        ''' fin is an Integer beside the Strings win, plc, shw and pay. When its element is absent
        ''' it reads as 0, while those Strings read as Nothing, so an absent result looks different
        ''' in each.
        ''' </summary>
        Private finField As Integer
        
        Private winField As String
        
        Private plcField As String
        
        Private shwField As String
        
        ''' <summary>
        ''' pay here is a String, whereas transactioninfo.pay and Voucher.pay are Double. Option
        ''' Strict On rejects an implicit assignment between them, so parse or format the value
        ''' explicitly.
        ''' </summary>
        Private payField As String
        
        Public Property srt() As Integer
            Get
                Return Me.srtField
            End Get
            Set
                Me.srtField = value
            End Set
        End Property
        
        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set
                Me.datField = value
            End Set
        End Property
        
        Public Property tid() As String
            Get
                Return Me.tidField
            End Get
            Set
                Me.tidField = value
            End Set
        End Property
        
        Public Property tcd() As String
            Get
                Return Me.tcdField
            End Get
            Set
                Me.tcdField = value
            End Set
        End Property
        
        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property
        
        Public Property sig() As String
            Get
                Return Me.sigField
            End Get
            Set
                Me.sigField = value
            End Set
        End Property
        
        Public Property spt() As String
            Get
                Return Me.sptField
            End Get
            Set
                Me.sptField = value
            End Set
        End Property
        
        Public Property trk() As String
            Get
                Return Me.trkField
            End Get
            Set
                Me.trkField = value
            End Set
        End Property
        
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
        
        Public Property dol() As String
            Get
                Return Me.dolField
            End Get
            Set
                Me.dolField = value
            End Set
        End Property
        
        Public Property txt() As String
            Get
                Return Me.txtField
            End Get
            Set
                Me.txtField = value
            End Set
        End Property
        
        Public Property nam() As String
            Get
                Return Me.namField
            End Get
            Set
                Me.namField = value
            End Set
        End Property
        
        Public Property fin() As Integer
            Get
                Return Me.finField
            End Get
            Set
                Me.finField = value
            End Set
        End Property
        
        Public Property win() As String
            Get
                Return Me.winField
            End Get
            Set
                Me.winField = value
            End Set
        End Property
        
        Public Property plc() As String
            Get
                Return Me.plcField
            End Get
            Set
                Me.plcField = value
            End Set
        End Property
        
        Public Property shw() As String
            Get
                Return Me.shwField
            End Get
            Set
                Me.shwField = value
            End Set
        End Property
        
        Public Property pay() As String
            Get
                Return Me.payField
            End Get
            Set
                Me.payField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Middle level of RaceResults. It holds rac, nrr and the res array, and nrr is never checked
    ''' against res.Length.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class racesInfo
        
        Private exmField As String
        
        ''' <summary>
        ''' rac here sits beside each resultsinfo item's own rac. The class does not require them to
        ''' match, so the two values can differ within one racesInfo.
        ''' </summary>
        Private racField As Integer
        
        ''' <summary>
        ''' Assigning res does not set nrr. With res holding 6 items and nrr left at 0, an outgoing
        ''' message states 0.
        ''' </summary>
        Private nrrField As Integer
        
        Private resField() As resultsinfo
        
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property
        
        Public Property nrr() As Integer
            Get
                Return Me.nrrField
            End Get
            Set
                Me.nrrField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns Nothing when the res element was absent. Array items can also be Nothing when
        ''' marked xsi:nil, so test each item before reading its members.
        ''' </summary>
        Public Property res() As resultsinfo()
            Get
                Return Me.resField
            End Get
            Set
                Me.resField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Top of the RaceResults, racesInfo, resultsinfo tree. The property race maps to an element
    ''' named race, and its items to elements named racesInfo after the item type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class RaceResults
        
        Private exmField As String
        
        ''' <summary>
        ''' nrx is just the Integer that its element held. It is independent of race.Length and is
        ''' never updated when race changes.
        ''' </summary>
        Private nrxField As Integer
        
        Private raceField() As racesInfo
        
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        Public Property nrx() As Integer
            Get
                Return Me.nrxField
            End Get
            Set
                Me.nrxField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property name, not raceField, sets the element name, so renaming only the field
        ''' changes nothing in the XML. It still matters for SerializableAttribute serialization,
        ''' which works on private fields by name.
        ''' </summary>
        Public Property race() As racesInfo()
            Get
                ' Reaching a resultsinfo from RaceResults passes through two arrays, race and then
                ' res, and either can be Nothing. For race with 2 entries holding 3 and 4 results,
                ' a nested loop visits 7 items.
                Return Me.raceField
            End Get
            Set
                Me.raceField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Item type of VideoList.vid. All nine members are strings, so url and src are not checked as
    ''' URIs when read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class videolistinfo
        
        ''' <summary>
        ''' tid, tcd, trk, spt and sig repeat member names from raceresultinfo and resultsinfo, all
        ''' as Strings, so their values move between these classes without conversion.
        ''' </summary>
        Private tidField As String
        
        Private tcdField As String
        
        Private trkField As String
        
        Private sptField As String
        
        Private sigField As String
        
        Private vidField As String
        
        Private repField As String
        
        ''' <summary>
        ''' To turn url or src into a Uri, use Uri.TryCreate, which returns False for text that is
        ''' not a valid URI. New Uri throws UriFormatException on the same text.
        ''' </summary>
        Private urlField As String
        
        Private srcField As String
        
        Public Property tid() As String
            Get
                Return Me.tidField
            End Get
            Set
                Me.tidField = value
            End Set
        End Property
        
        Public Property tcd() As String
            Get
                Return Me.tcdField
            End Get
            Set
                Me.tcdField = value
            End Set
        End Property
        
        Public Property trk() As String
            Get
                Return Me.trkField
            End Get
            Set
                Me.trkField = value
            End Set
        End Property
        
        Public Property spt() As String
            Get
                Return Me.sptField
            End Get
            Set
                Me.sptField = value
            End Set
        End Property
        
        Public Property sig() As String
            Get
                Return Me.sigField
            End Get
            Set
                Me.sigField = value
            End Set
        End Property
        
        Public Property vid() As String
            Get
                Return Me.vidField
            End Get
            Set
                Me.vidField = value
            End Set
        End Property
        
        Public Property rep() As String
            Get
                Return Me.repField
            End Get
            Set
                Me.repField = value
            End Set
        End Property
        
        Public Property url() As String
            Get
                Return Me.urlField
            End Get
            Set
                Me.urlField = value
            End Set
        End Property
        
        Public Property src() As String
            Get
                Return Me.srcField
            End Get
            Set
                Me.srcField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' vid here is an array of videolistinfo, while videolistinfo.vid is a String and Voucher.vid
    ''' is a Long. The same element name carries a different type in each class. nvid is never
    ''' checked against vid.Length.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class VideoList
        
        Private exmField As String
        
        ''' <summary>
        ''' nvid is stored apart from vid. Building a VideoList from a list needs nvid set to the
        ''' list's Count explicitly, because assigning vid leaves nvid unchanged.
        ''' </summary>
        Private nvidField As Integer
        
        Private vidField() As videolistinfo
        
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        Public Property nvid() As Integer
            Get
                Return Me.nvidField
            End Get
            Set
                Me.nvidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns Nothing when the vid wrapper was absent. For Each over Nothing throws
        ''' NullReferenceException, so check before looping.
        ''' </summary>
        Public Property vid() As videolistinfo()
            Get
                Return Me.vidField
            End Get
            Set
                Me.vidField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Four String members and no array. Each reads as Nothing when its element is missing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class JobInfo
        
        Private exmField As String
        
        Private jobField As String
        
        ''' <summary>
        ''' tx1 and tx2 are independent Strings. Nothing joins or orders them, and either can be
        ''' Nothing while the other holds text.
        ''' </summary>
        Private tx1Field As String
        
        Private tx2Field As String
        
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        Public Property job() As String
            Get
                Return Me.jobField
            End Get
            Set
                Me.jobField = value
            End Set
        End Property
        
        Public Property tx1() As String
            Get
                Return Me.tx1Field
            End Get
            Set
                Me.tx1Field = value
            End Set
        End Property
        
        Public Property tx2() As String
            Get
                Return Me.tx2Field
            End Get
            Set
                Me.tx2Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Item type of Pools.pl. tps and tpl are also String members of raceresultinfo and
    ''' resultsinfo.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class poolsinfo
        
        ''' <summary>
        ''' Both members are Strings and the class has no array. Each poolsinfo therefore maps to
        ''' one item element, named after this class, inside the wrapper of Pools.pl.
        ''' </summary>
        Private tpsField As String
        
        Private tplField As String
        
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
    End Class
    
    ''' <summary>
    ''' nps is never checked against pl.Length, and pl is Nothing when its element is absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class Pools
        
        Private exmField As String
        
        ''' <summary>
        ''' nps is not derived from pl. After pl is replaced with a larger array, nps keeps its old
        ''' value until a caller sets it.
        ''' </summary>
        Private npsField As Integer
        
        Private plField() As poolsinfo
        
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        Public Property nps() As Integer
            Get
                Return Me.npsField
            End Get
            Set
                Me.npsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ReDim Preserve on a variable holding the result creates a new array. The change is not
        ''' seen by this object until the new array is assigned back through the setter.
        ''' </summary>
        Public Property pl() As poolsinfo()
            Get
                Return Me.plField
            End Get
            Set
                Me.plField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One voucher record. sdt and edt are Date, so the serializer parses them as xs:dateTime, and
    ''' text in any other format makes the whole response fail to deserialize.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class Voucher
        
        Private exmField As String
        
        ''' <summary>
        ''' vid is Long. A value past 9223372036854775807, or any text that is not an integer, makes
        ''' the whole response fail to deserialize.
        ''' </summary>
        Private vidField As Long
        
        Private orgField As String
        
        Private grpField As String
        
        Private venField As String
        
        Private cidField As Long
        
        Private accField As String
        
        ''' <summary>
        ''' pin and acc are strings, so leading zeros survive: "0042" stays "0042", where an Integer
        ''' would read 42.
        ''' </summary>
        Private pinField As String
        
        ''' <summary>
        ''' sdt and edt are independent Date values. Nothing here requires edt to be later than sdt,
        ''' so any test such as edt &gt;= sdt is up to the caller.
        ''' </summary>
        Private sdtField As Date
        
        ''' <summary>
        ''' Comparing two Dates ignores their Kind, so 12:00 UTC and 12:00 local compare as equal.
        ''' Bring sdt, edt and any value compared with them to one Kind, for example with
        ''' ToUniversalTime, before comparing.
        ''' </summary>
        Private edtField As Date
        
        ''' <summary>
        ''' amt, pay, esc and bal are independent Double values. This class neither computes nor
        ''' checks any relation between them.
        ''' </summary>
        Private amtField As Double
        
        Private payField As Double
        
        Private escField As Double
        
        ''' <summary>
        ''' bal is a Double here, as in venuestatusinfo. No setter recomputes it, so a value such as
        ''' amt - pay is never stored in bal by this class.
        ''' </summary>
        Private balField As Double
        
        Private lidField As Long
        
        Private ldxField As Long
        
        ''' <summary>
        ''' flg is an Integer with no range check. Any value the element holds, negative ones
        ''' included, is stored as is.
        ''' </summary>
        Private flgField As Integer
        
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        ''' <summary>
        ''' vid here is a Long, while videolistinfo.vid is a String. Passing it where a String is
        ''' expected needs ToString, and going the other way needs Long.TryParse, which returns
        ''' False for non-numeric text.
        ''' </summary>
        Public Property vid() As Long
            Get
                Return Me.vidField
            End Get
            Set
                Me.vidField = value
            End Set
        End Property
        
        Public Property org() As String
            Get
                Return Me.orgField
            End Get
            Set
                Me.orgField = value
            End Set
        End Property
        
        Public Property grp() As String
            Get
                Return Me.grpField
            End Get
            Set
                Me.grpField = value
            End Set
        End Property
        
        Public Property ven() As String
            Get
                Return Me.venField
            End Get
            Set
                Me.venField = value
            End Set
        End Property
        
        Public Property cid() As Long
            Get
                Return Me.cidField
            End Get
            Set
                Me.cidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because acc and pin are Strings, comparing them compares exact text, so "0042" and "42"
        ''' are different values.
        ''' </summary>
        Public Property acc() As String
            Get
                Return Me.accField
            End Get
            Set
                Me.accField = value
            End Set
        End Property
        
        Public Property pin() As String
            Get
                Return Me.pinField
            End Get
            Set
                Me.pinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date has no null value, so a missing sdt or edt element leaves Date.MinValue (1/1/0001).
        ''' Compare against it before doing date arithmetic.
        ''' </summary>
        Public Property sdt() As Date
            Get
                Return Me.sdtField
            End Get
            Set
                Me.sdtField = value
            End Set
        End Property
        
        Public Property edt() As Date
            Get
                Return Me.edtField
            End Get
            Set
                Me.edtField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Converting amt to Decimal with CDec keeps about 15 significant digits of the Double.
        ''' Totals summed in Decimal after conversion avoid the binary drift that repeated Double
        ''' additions can build up.
        ''' </summary>
        Public Property amt() As Double
            Get
                Return Me.amtField
            End Get
            Set
                Me.amtField = value
            End Set
        End Property
        
        Public Property pay() As Double
            Get
                Return Me.payField
            End Get
            Set
                Me.payField = value
            End Set
        End Property
        
        Public Property esc() As Double
            Get
                Return Me.escField
            End Get
            Set
                Me.escField = value
            End Set
        End Property
        
        Public Property bal() As Double
            Get
                Return Me.balField
            End Get
            Set
                Me.balField = value
            End Set
        End Property
        
        Public Property lid() As Long
            Get
                Return Me.lidField
            End Get
            Set
                Me.lidField = value
            End Set
        End Property
        
        Public Property ldx() As Long
            Get
                Return Me.ldxField
            End Get
            Set
                Me.ldxField = value
            End Set
        End Property
        
        ''' <summary>
        ''' flg in Voucher and transactioninfo are separate elements. Nothing links a voucher's flg
        ''' to any transaction's flg.
        ''' </summary>
        Public Property flg() As Integer
            Get
                Return Me.flgField
            End Get
            Set
                Me.flgField = value
            End Set
        End Property
    End Class
End Namespace
