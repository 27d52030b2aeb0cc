' Defines the data classes that a SOAP client built on System.Web.Services sends to and receives
' from a remote web service. Each class is a plain set of public read/write properties that
' XmlSerializer turns into XML elements, and back, in one shared XML namespace. No class computes
' anything: every getter returns its backing field and every setter overwrites it. Totals, rates
' and counts therefore arrive already worked out or must be filled in by the caller. Classes nest
' through arrays or single references: Tellers holds telr items, BetList holds betinfo, BetDates
' holds dateinfo, BetReply holds names that hold legs, and TerminalShop holds one shop. Because
' every class is Partial, other parts may add members, and renaming or retyping a property changes
' the XML the client reads and writes.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsSOLVARA
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
    Partial Public Class FeeReport
        
        ''' <summary>
        ''' Backing field for exm. Like every reference-typed field here it starts as Nothing, and
        ''' XmlSerializer omits the element for a Nothing string instead of writing an empty one.
        ''' The same String member comes first in FeeReport, TerminalShop, BetReply, BetList,
        ''' BetDates, balance, UserInfo, Ticket, TellerTotals, telr and Tellers, but not in the item
        ''' classes they hold.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' Kept as a String rather than a Date, so the serializer passes the text through
        ''' unchanged; any parsing or format check falls to the code that reads it.
        ''' </summary>
        Private sdtField As String
        
        ''' <summary>
        ''' Paired with sdt. Nothing here checks that the two strings are in order or non-empty, and
        ''' BetList carries the same String pair.
        ''' </summary>
        Private edtField As String
        
        ''' <summary>
        ''' An Integer field defaults to 0 and, unlike a Nothing string, is always written to the
        ''' XML even if it was never set. Nothing in this class ties nts to the lengths of itp or
        ''' vtp, so loops over those arrays should use the array lengths.
        ''' </summary>
        Private ntsField As Integer
        
        ''' <summary>
        ''' Written as XML Schema boolean text. If the element is missing on read, the field keeps
        ''' its default of False.
        ''' </summary>
        Private curMisMatchField As Boolean
        
        ''' <summary>
        ''' XmlSerializer writes Double values with the invariant culture, so a decimal comma in the
        ''' caller's thread culture never reaches the XML.
        ''' </summary>
        Private exchangeField As Double
        
        ''' <summary>
        ''' itExchange and vtExchange are stored beside exchange as three separate values. None is
        ''' derived from another here, so updating one leaves the others as they were.
        ''' </summary>
        Private itExchangeField As Double
        
        Private vtExchangeField As Double
        
        ''' <summary>
        ''' Stored exactly as given with no scaling. Whether a rate is sent as a fraction or as a
        ''' whole number depends entirely on the caller or the service.
        ''' </summary>
        Private itComRateField As Double
        
        Private vtComRateField As Double
        
        ''' <summary>
        ''' The Dol and Sek totals for each side are independent fields. No code here converts one
        ''' into the other through an exchange value, so after changing one the other must be set
        ''' too if the two are to agree.
        ''' </summary>
        Private itDolTotalField As Double
        
        Private itSekTotalField As Double
        
        ''' <summary>
        ''' Mirrors itDolTotal and itSekTotal for the vt side, with the same independence between
        ''' the Dol and Sek values.
        ''' </summary>
        Private vtDolTotalField As Double
        
        Private vtSekTotalField As Double
        
        ''' <summary>
        ''' The four fee fields follow the same it/vt and Dol/Sek split as the totals above. None is
        ''' computed from feeRate or the totals inside this class.
        ''' </summary>
        Private itFeeDolField As Double
        
        Private itFeeSekField As Double
        
        Private vtFeeDolField As Double
        
        Private vtFeeSekField As Double
        
        ''' <summary>
        ''' A single rate next to the per-side itComRate and vtComRate. The class does not relate it
        ''' to either of them.
        ''' </summary>
        Private feeRateField As Double
        
        ''' <summary>
        ''' Nothing until set. With no XmlArray attributes, the serializer writes an itp wrapper
        ''' element holding one itInfo element per item and writes nothing when the array is
        ''' Nothing. An empty wrapper reads back as a zero-length array, while a missing wrapper
        ''' leaves Nothing, so readers must handle both.
        ''' </summary>
        Private itpField() As itInfo
        
        ''' <summary>
        ''' Same array rules as itp, with vtInfo as the item type. The two arrays can differ in
        ''' length.
        ''' </summary>
        Private vtpField() As vtInfo
        
        '''<remarks/>
        Public Property exm() As String
            Get
                ' Returns the stored reference with no default substituted, so callers must be
                ' ready for Nothing.
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sdt() As String
            Get
                Return Me.sdtField
            End Get
            Set
                Me.sdtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property edt() As String
            Get
                Return Me.edtField
            End Get
            Set
                Me.edtField = value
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
        Public Property curMisMatch() As Boolean
            Get
                Return Me.curMisMatchField
            End Get
            Set
                Me.curMisMatchField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property exchange() As Double
            Get
                Return Me.exchangeField
            End Get
            Set
                Me.exchangeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property itExchange() As Double
            Get
                Return Me.itExchangeField
            End Get
            Set
                Me.itExchangeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vtExchange() As Double
            Get
                Return Me.vtExchangeField
            End Get
            Set
                Me.vtExchangeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property itComRate() As Double
            Get
                Return Me.itComRateField
            End Get
            Set
                Me.itComRateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vtComRate() As Double
            Get
                Return Me.vtComRateField
            End Get
            Set
                Me.vtComRateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property itDolTotal() As Double
            Get
                Return Me.itDolTotalField
            End Get
            Set
                Me.itDolTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property itSekTotal() As Double
            Get
                Return Me.itSekTotalField
            End Get
            Set
                Me.itSekTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vtDolTotal() As Double
            Get
                Return Me.vtDolTotalField
            End Get
            Set
                Me.vtDolTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vtSekTotal() As Double
            Get
                Return Me.vtSekTotalField
            End Get
            Set
                Me.vtSekTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property itFeeDol() As Double
            Get
                Return Me.itFeeDolField
            End Get
            Set
                Me.itFeeDolField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property itFeeSek() As Double
            Get
                Return Me.itFeeSekField
            End Get
            Set
                Me.itFeeSekField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vtFeeDol() As Double
            Get
                Return Me.vtFeeDolField
            End Get
            Set
                Me.vtFeeDolField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vtFeeSek() As Double
            Get
                Return Me.vtFeeSekField
            End Get
            Set
                Me.vtFeeSekField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property feeRate() As Double
            Get
                Return Me.feeRateField
            End Get
            Set
                Me.feeRateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property itp() As itInfo()
            Get
                ' Returns the array object the field holds, so changes to its elements made
                ' through this getter alter this report directly.
                Return Me.itpField
            End Get
            Set
                ' Stores the caller's array reference, not a copy, so later edits to that array
                ' show through this property.
                Me.itpField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vtp() As vtInfo()
            Get
                Return Me.vtpField
            End Get
            Set
                Me.vtpField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
    Partial Public Class shop
        
        ''' <summary>
        ''' A 64-bit key. Long maps to xs:long, so values beyond the Integer range survive the round
        ''' trip. The same lid name and Long type recur in BetList, Ticket, TellerTotals and telr.
        ''' </summary>
        Private lidField As Long
        
        ''' <summary>
        ''' org and grp also appear as Strings in UserInfo and telr, and grp also in Ticket.
        ''' </summary>
        Private orgField As String
        
        Private grpField As String
        
        ''' <summary>
        ''' ven also appears as a String in Ticket and telr.
        ''' </summary>
        Private venField As String
        
        Private accField As String
        
        Private pinField As String
        
        ''' <summary>
        ''' flg is an Integer here and in Ticket, TellerTotals and telr. The class gives no meaning
        ''' to particular values, so any reading of it as bits or codes belongs to the calling code.
        ''' </summary>
        Private flgField As Integer
        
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
    Partial Public Class TerminalShop
        
        ''' <summary>
        ''' Present at the top of TerminalShop, as in the other outer classes.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' A single shop, not an array, so the XML holds one trm element whose children are the
        ''' shop properties. When the field is Nothing the element is omitted, and code that reads
        ''' the reply must check it before following the reference.
        ''' </summary>
        Private trmField As shop
        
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
        Public Property trm() As shop
            Get
                ' Returns the shared shop object; changing its properties changes what this
                ' TerminalShop serializes.
                Return Me.trmField
            End Get
            Set
                Me.trmField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
    Partial Public Class legs
        
        ''' <summary>
        ''' legs.rac is a String while BetReply.rac is an Integer, so moving a value between the two
        ''' needs an explicit conversion that can fail on non-numeric text.
        ''' </summary>
        Private racField As String
        
        Private pstField As String
        
        ''' <summary>
        ''' Another nam String appears in UserInfo, TellerTotals and telr; this one belongs to each
        ''' legs item.
        ''' </summary>
        Private namField As String
        
        '''<remarks/>
        Public Property rac() As String
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pst() As String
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
    Partial Public Class names
        
        ''' <summary>
        ''' Each item is written as a legs element inside a leg wrapper. BetReply.run holds an array
        ''' of these names objects, which gives two levels of arrays, and either level may come back
        ''' Nothing.
        ''' </summary>
        Private legField() As legs
        
        '''<remarks/>
        Public Property leg() As legs()
            Get
                ' Returns the live array; readers should test for Nothing before taking its
                ' Length.
                Return Me.legField
            End Get
            Set
                Me.legField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
    Partial Public Class BetReply
        
        ''' <summary>
        ''' First member of the reply, as in the other outer classes.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' tlr is an Integer here and in TellerTotals and telr, so values compare directly across
        ''' those classes.
        ''' </summary>
        Private tlrField As Integer
        
        ''' <summary>
        ''' idx is a Long here and in TellerTotals and telr.
        ''' </summary>
        Private idxField As Long
        
        ''' <summary>
        ''' tid is a String here and in betinfo, so the two can be compared as text without
        ''' conversion.
        ''' </summary>
        Private tidField As String
        
        Private ridField As String
        
        Private trkField As String
        
        Private natField As String
        
        ''' <summary>
        ''' An Integer here, but a String in legs, betinfo and Ticket. Copying into those classes
        ''' needs ToString, and copying back needs a parse that can fail.
        ''' </summary>
        Private racField As Integer
        
        Private fpcField As String
        
        ''' <summary>
        ''' A Double here while betinfo.dol and Ticket.dol are Strings. A value moved between them
        ''' passes through text formatting and parsing.
        ''' </summary>
        Private dolField As Double
        
        Private tpsField As String
        
        Private tplField As String
        
        Private prmField As String
        
        Private txtField As String
        
        Private curField As String
        
        ''' <summary>
        ''' The class keeps cnt independent of the run array, so the two can disagree.
        ''' </summary>
        Private cntField As Integer
        
        ''' <summary>
        ''' amt and bal are Doubles here. balance.bal and the amt members of betinfo and Ticket are
        ''' Strings.
        ''' </summary>
        Private amtField As Double
        
        Private balField As Double
        
        Private datField As String
        
        Private serField As String
        
        Private sigField As String
        
        Private sptField As String
        
        Private btmField As String
        
        ''' <summary>
        ''' Another Double carried as sent, with no link in this class to amt or bal.
        ''' </summary>
        Private exuField As Double
        
        ''' <summary>
        ''' A Long like lid and idx, so it can exceed the Integer range.
        ''' </summary>
        Private cidField As Long
        
        ''' <summary>
        ''' tot and won are plain Integer counts. Nothing here keeps won at or below tot.
        ''' </summary>
        Private totField As Integer
        
        Private wonField As Integer
        
        ''' <summary>
        ''' stx and wtx are stored Doubles, not computed from amt or any other field here.
        ''' </summary>
        Private stxField As Double
        
        Private wtxField As Double
        
        ''' <summary>
        ''' An array of names, each holding its own legs array. The XML nests run, names, leg and
        ''' legs elements in that order.
        ''' </summary>
        Private runField() As names
        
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
        Public Property tlr() As Integer
            Get
                Return Me.tlrField
            End Get
            Set
                Me.tlrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property idx() As Long
            Get
                Return Me.idxField
            End Get
            Set
                Me.idxField = value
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
        Public Property rid() As String
            Get
                Return Me.ridField
            End Get
            Set
                Me.ridField = value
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
        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fpc() As String
            Get
                Return Me.fpcField
            End Get
            Set
                Me.fpcField = value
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
        Public Property prm() As String
            Get
                Return Me.prmField
            End Get
            Set
                Me.prmField = value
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
        Public Property bal() As Double
            Get
                Return Me.balField
            End Get
            Set
                Me.balField = value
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
        Public Property ser() As String
            Get
                Return Me.serField
            End Get
            Set
                Me.serField = value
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
        Public Property btm() As String
            Get
                Return Me.btmField
            End Get
            Set
                Me.btmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property exu() As Double
            Get
                Return Me.exuField
            End Get
            Set
                Me.exuField = value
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
        Public Property tot() As Integer
            Get
                Return Me.totField
            End Get
            Set
                Me.totField = value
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
        Public Property run() As names()
            Get
                ' Returns the live outer array; its items and their leg arrays may each be
                ' Nothing.
                Return Me.runField
            End Get
            Set
                Me.runField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
    Partial Public Class betinfo
        
        ''' <summary>
        ''' Every betinfo field is a String, including those whose BetReply counterparts are
        ''' numbers. Values arrive exactly as the service wrote them, so arithmetic needs a parse
        ''' first.
        ''' </summary>
        Private datField As String
        
        Private serField As String
        
        Private tidField As String
        
        Private trkField As String
        
        ''' <summary>
        ''' Text here, unlike the Integer rac in BetReply.
        ''' </summary>
        Private racField As String
        
        ''' <summary>
        ''' dol, amt and pay are Strings, so a blank or non-numeric value deserializes without error
        ''' and only fails when parsed.
        ''' </summary>
        Private dolField As String
        
        Private tpsField As String
        
        Private tplField As String
        
        Private prmField As String
        
        Private txtField As String
        
        Private amtField As String
        
        ''' <summary>
        ''' pay and rfd also appear in TellerTotals and telr, where they are Doubles.
        ''' </summary>
        Private payField As String
        
        Private rfdField As String
        
        ''' <summary>
        ''' sts also appears as a String in Ticket.
        ''' </summary>
        Private stsField As String
        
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
        Public Property ser() As String
            Get
                Return Me.serField
            End Get
            Set
                Me.serField = value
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
        Public Property rac() As String
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dol() As String
            Get
                Return Me.dolField
            End Get
            Set
                Me.dolField = value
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
        Public Property tpl() As String
            Get
                Return Me.tplField
            End Get
            Set
                Me.tplField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property prm() As String
            Get
                Return Me.prmField
            End Get
            Set
                Me.prmField = value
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
        Public Property amt() As String
            Get
                Return Me.amtField
            End Get
            Set
                Me.amtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pay() As String
            Get
                Return Me.payField
            End Get
            Set
                Me.payField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rfd() As String
            Get
                Return Me.rfdField
            End Get
            Set
                Me.rfdField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
    Partial Public Class BetList
        
        ''' <summary>
        ''' First member of the list, as in the other outer classes.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' A Long key matching the lid type used in shop and Ticket.
        ''' </summary>
        Private lidField As Long
        
        ''' <summary>
        ''' The same String pair as sdt and edt in FeeReport, left unparsed.
        ''' </summary>
        Private sdtField As String
        
        Private edtField As String
        
        ''' <summary>
        ''' bct is stored separately from bet, and nothing here keeps it equal to bet.Length.
        ''' </summary>
        Private bctField As Integer
        
        ''' <summary>
        ''' The serializer writes a bet wrapper with one betinfo element per item; Nothing omits the
        ''' wrapper.
        ''' </summary>
        Private betField() As betinfo
        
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
        Public Property lid() As Long
            Get
                Return Me.lidField
            End Get
            Set
                Me.lidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sdt() As String
            Get
                Return Me.sdtField
            End Get
            Set
                Me.sdtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property edt() As String
            Get
                Return Me.edtField
            End Get
            Set
                Me.edtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property bct() As Integer
            Get
                Return Me.bctField
            End Get
            Set
                Me.bctField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property bet() As betinfo()
            Get
                ' Returns the live array; editing its items edits this list.
                Return Me.betField
            End Get
            Set
                Me.betField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
    Partial Public Class dateinfo
        
        ''' <summary>
        ''' The only member of dateinfo, so each item of BetDates.dt carries one String.
        ''' </summary>
        Private datField As String
        
        '''<remarks/>
        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set
                Me.datField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
    Partial Public Class BetDates
        
        ''' <summary>
        ''' First member, as in the other outer classes.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' sid is a String that appears only in this class in this file.
        ''' </summary>
        Private sidField As String
        
        ''' <summary>
        ''' dct is stored apart from dt, and nothing here makes it match the array length.
        ''' </summary>
        Private dctField As Integer
        
        ''' <summary>
        ''' Written as a dt wrapper with one dateinfo element per item.
        ''' </summary>
        Private dtField() As dateinfo
        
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
        Public Property sid() As String
            Get
                Return Me.sidField
            End Get
            Set
                Me.sidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dct() As Integer
            Get
                Return Me.dctField
            End Get
            Set
                Me.dctField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dt() As dateinfo()
            Get
                ' Returns the live array, which may be Nothing or empty.
                Return Me.dtField
            End Get
            Set
                Me.dtField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
    Partial Public Class balance
        
        ''' <summary>
        ''' First member, as in the other outer classes.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' A String here, unlike the Double bal in BetReply, so the text is kept exactly as
        ''' received.
        ''' </summary>
        Private balField As String
        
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
    Partial Public Class UserInfo
        
        ''' <summary>
        ''' First member, as in the other outer classes.
        ''' </summary>
        Private exmField As String
        
        Private namField As String
        
        ''' <summary>
        ''' Held and serialized as a plain String like every other String member here.
        ''' </summary>
        Private pwdField As String
        
        ''' <summary>
        ''' cmy also appears as a String in telr.
        ''' </summary>
        Private cmyField As String
        
        Private orgField As String
        
        Private grpField As String
        
        ''' <summary>
        ''' log and lev are Integers that default to 0 and are always written, even when never set.
        ''' </summary>
        Private logField As Integer
        
        Private levField As Integer
        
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
        Public Property nam() As String
            Get
                Return Me.namField
            End Get
            Set
                Me.namField = value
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
        Public Property log() As Integer
            Get
                Return Me.logField
            End Get
            Set
                Me.logField = value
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
    Partial Public Class Ticket
        
        ''' <summary>
        ''' First member, as in the other outer classes.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' A Long, as in shop and BetList.
        ''' </summary>
        Private lidField As Long
        
        Private grpField As String
        
        ''' <summary>
        ''' dat, btm and ser are Strings here and in BetReply, so they compare as text between the
        ''' two classes.
        ''' </summary>
        Private datField As String
        
        Private btmField As String
        
        Private serField As String
        
        Private venField As String
        
        ''' <summary>
        ''' Ticket keeps rac, dol, amt and pay as Strings, matching betinfo rather than the numeric
        ''' members of BetReply.
        ''' </summary>
        Private racField As String
        
        Private trkField As String
        
        Private dolField As String
        
        Private tpsField As String
        
        Private tplField As String
        
        Private prmField As String
        
        ''' <summary>
        ''' fpc is a String here and in BetReply.
        ''' </summary>
        Private fpcField As String
        
        Private txtField As String
        
        ''' <summary>
        ''' bts and sts are separate Strings; the class does not relate them.
        ''' </summary>
        Private btsField As String
        
        Private stsField As String
        
        Private amtField As String
        
        Private payField As String
        
        ''' <summary>
        ''' cdt and ctm are unparsed Strings, so any date or time handling happens outside this
        ''' class.
        ''' </summary>
        Private cdtField As String
        
        Private ctmField As String
        
        ''' <summary>
        ''' The one Integer member of Ticket besides lid, which is Long; it defaults to 0 when
        ''' absent.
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
        Public Property lid() As Long
            Get
                Return Me.lidField
            End Get
            Set
                Me.lidField = value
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
        Public Property ser() As String
            Get
                Return Me.serField
            End Get
            Set
                Me.serField = value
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
        Public Property rac() As String
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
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
        Public Property dol() As String
            Get
                Return Me.dolField
            End Get
            Set
                Me.dolField = value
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
        Public Property tpl() As String
            Get
                Return Me.tplField
            End Get
            Set
                Me.tplField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property prm() As String
            Get
                Return Me.prmField
            End Get
            Set
                Me.prmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fpc() As String
            Get
                Return Me.fpcField
            End Get
            Set
                Me.fpcField = value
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
        Public Property bts() As String
            Get
                Return Me.btsField
            End Get
            Set
                Me.btsField = value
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
        Public Property amt() As String
            Get
                Return Me.amtField
            End Get
            Set
                Me.amtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pay() As String
            Get
                Return Me.payField
            End Get
            Set
                Me.payField = value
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
    Partial Public Class TellerTotals
        
        ''' <summary>
        ''' First member, as in the other outer classes.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' act and loc in telr are Integers; here only act is present.
        ''' </summary>
        Private actField As Integer
        
        ''' <summary>
        ''' typ is a String here and in telr.
        ''' </summary>
        Private typField As String
        
        ''' <summary>
        ''' idx, lid and tlr have the same types here as in telr, so values can be copied across
        ''' directly.
        ''' </summary>
        Private idxField As Long
        
        Private lidField As Long
        
        Private tlrField As Integer
        
        Private flgField As Integer
        
        Private namField As String
        
        ''' <summary>
        ''' atm is a String here and in telr.
        ''' </summary>
        Private atmField As String
        
        ''' <summary>
        ''' fdj is an Integer and flt a Double, the same types as in telr.
        ''' </summary>
        Private fdjField As Integer
        
        Private fltField As Double
        
        ''' <summary>
        ''' cdb is an Integer here but a Double in telr. Copying from telr narrows the value, so a
        ''' fractional part is lost or the conversion can fail.
        ''' </summary>
        Private cdbField As Integer
        
        ''' <summary>
        ''' From cct onward, Integer and Double members alternate in pairs (cct/cmt, trn/amt,
        ''' rct/rfd, pct/pay, rtn/rmt, pnt/pmt). The class stores each member on its own and
        ''' computes none from another.
        ''' </summary>
        Private cctField As Integer
        
        ''' <summary>
        ''' A stored Double with no check against cct.
        ''' </summary>
        Private cmtField As Double
        
        Private trnField As Integer
        
        ''' <summary>
        ''' amt is a Double here and in telr, unlike the String amt in betinfo and Ticket.
        ''' </summary>
        Private amtField As Double
        
        Private rctField As Integer
        
        ''' <summary>
        ''' rfd and pay are Doubles here and in telr, but Strings in betinfo and Ticket.
        ''' </summary>
        Private rfdField As Double
        
        Private pctField As Integer
        
        Private payField As Double
        
        ''' <summary>
        ''' rtn and rmt are an Integer and a Double with the same types in telr.
        ''' </summary>
        Private rtnField As Integer
        
        Private rmtField As Double
        
        ''' <summary>
        ''' pnt and pmt follow the same Integer and Double types as in telr.
        ''' </summary>
        Private pntField As Integer
        
        Private pmtField As Double
        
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
        Public Property act() As Integer
            Get
                Return Me.actField
            End Get
            Set
                Me.actField = value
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
        Public Property idx() As Long
            Get
                Return Me.idxField
            End Get
            Set
                Me.idxField = value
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
        Public Property tlr() As Integer
            Get
                Return Me.tlrField
            End Get
            Set
                Me.tlrField = value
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
        Public Property nam() As String
            Get
                Return Me.namField
            End Get
            Set
                Me.namField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property atm() As String
            Get
                Return Me.atmField
            End Get
            Set
                Me.atmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fdj() As Integer
            Get
                Return Me.fdjField
            End Get
            Set
                Me.fdjField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property flt() As Double
            Get
                Return Me.fltField
            End Get
            Set
                Me.fltField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cdb() As Integer
            Get
                Return Me.cdbField
            End Get
            Set
                Me.cdbField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cct() As Integer
            Get
                Return Me.cctField
            End Get
            Set
                Me.cctField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cmt() As Double
            Get
                Return Me.cmtField
            End Get
            Set
                Me.cmtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property trn() As Integer
            Get
                Return Me.trnField
            End Get
            Set
                Me.trnField = value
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
        Public Property rct() As Integer
            Get
                Return Me.rctField
            End Get
            Set
                Me.rctField = value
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
        Public Property pct() As Integer
            Get
                Return Me.pctField
            End Get
            Set
                Me.pctField = value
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
        Public Property rtn() As Integer
            Get
                Return Me.rtnField
            End Get
            Set
                Me.rtnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rmt() As Double
            Get
                Return Me.rmtField
            End Get
            Set
                Me.rmtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pnt() As Integer
            Get
                Return Me.pntField
            End Get
            Set
                Me.pntField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pmt() As Double
            Get
                Return Me.pmtField
            End Get
            Set
                Me.pmtField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
    Partial Public Class telr
        
        ''' <summary>
        ''' First member of each telr item, so every entry in Tellers.teller carries its own value.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' A Long like lid, so it can exceed the Integer range.
        ''' </summary>
        Private idxField As Long
        
        Private tlrField As Integer
        
        ''' <summary>
        ''' A plain String like every other String member; no handling here beyond storing it.
        ''' </summary>
        Private pasField As String
        
        ''' <summary>
        ''' typ, nam, cmy, org, grp and ven are Strings that are not checked in any way.
        ''' </summary>
        Private typField As String
        
        Private namField As String
        
        Private cmyField As String
        
        Private orgField As String
        
        Private grpField As String
        
        Private venField As String
        
        ''' <summary>
        ''' lid is a Long, as in shop, BetList, Ticket and TellerTotals.
        ''' </summary>
        Private lidField As Long
        
        Private atmField As String
        
        ''' <summary>
        ''' stm and etm are Strings with no ordering check between them.
        ''' </summary>
        Private stmField As String
        
        Private etmField As String
        
        Private fdjField As Integer
        
        Private fltField As Double
        
        Private flgField As Integer
        
        ''' <summary>
        ''' cdb is a Double here but an Integer in TellerTotals, so copying into TellerTotals needs
        ''' a narrowing conversion.
        ''' </summary>
        Private cdbField As Double
        
        ''' <summary>
        ''' telr names this Integer cnt, where TellerTotals uses cct beside cmt. Code that maps one
        ''' class onto the other must pair them by hand.
        ''' </summary>
        Private cntField As Integer
        
        Private cmtField As Double
        
        ''' <summary>
        ''' trn and amt keep the same Integer and Double types as in TellerTotals.
        ''' </summary>
        Private trnField As Integer
        
        Private amtField As Double
        
        Private rtnField As Integer
        
        Private rmtField As Double
        
        Private pntField As Integer
        
        Private pmtField As Double
        
        ''' <summary>
        ''' act is an Integer as in TellerTotals; loc has no counterpart in that class.
        ''' </summary>
        Private actField As Integer
        
        Private locField As Integer
        
        ''' <summary>
        ''' pay, rct and rfd match the Double, Integer and Double members of the same names in
        ''' TellerTotals.
        ''' </summary>
        Private payField As Double
        
        Private rctField As Integer
        
        Private rfdField As Double
        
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
        Public Property idx() As Long
            Get
                Return Me.idxField
            End Get
            Set
                Me.idxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tlr() As Integer
            Get
                Return Me.tlrField
            End Get
            Set
                Me.tlrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pas() As String
            Get
                Return Me.pasField
            End Get
            Set
                Me.pasField = value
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
        Public Property nam() As String
            Get
                Return Me.namField
            End Get
            Set
                Me.namField = value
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
        Public Property atm() As String
            Get
                Return Me.atmField
            End Get
            Set
                Me.atmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property stm() As String
            Get
                Return Me.stmField
            End Get
            Set
                Me.stmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property etm() As String
            Get
                Return Me.etmField
            End Get
            Set
                Me.etmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fdj() As Integer
            Get
                Return Me.fdjField
            End Get
            Set
                Me.fdjField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property flt() As Double
            Get
                Return Me.fltField
            End Get
            Set
                Me.fltField = value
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
        Public Property cdb() As Double
            Get
                Return Me.cdbField
            End Get
            Set
                Me.cdbField = value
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
        Public Property cmt() As Double
            Get
                Return Me.cmtField
            End Get
            Set
                Me.cmtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property trn() As Integer
            Get
                Return Me.trnField
            End Get
            Set
                Me.trnField = value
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
        Public Property rtn() As Integer
            Get
                Return Me.rtnField
            End Get
            Set
                Me.rtnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rmt() As Double
            Get
                Return Me.rmtField
            End Get
            Set
                Me.rmtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pnt() As Integer
            Get
                Return Me.pntField
            End Get
            Set
                Me.pntField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pmt() As Double
            Get
                Return Me.pmtField
            End Get
            Set
                Me.pmtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property act() As Integer
            Get
                Return Me.actField
            End Get
            Set
                Me.actField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property loc() As Integer
            Get
                Return Me.locField
            End Get
            Set
                Me.locField = value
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
        Public Property rct() As Integer
            Get
                Return Me.rctField
            End Get
            Set
                Me.rctField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
    Partial Public Class Tellers
        
        ''' <summary>
        ''' First member, as in the other outer classes.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' nts is an Integer here and in FeeReport. Nothing keeps it equal to teller.Length.
        ''' </summary>
        Private ntsField As Integer
        
        ''' <summary>
        ''' Written as a teller wrapper with one telr element per item; a Nothing array omits the
        ''' wrapper on write.
        ''' </summary>
        Private tellerField() As telr
        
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
        Public Property nts() As Integer
            Get
                Return Me.ntsField
            End Get
            Set
                Me.ntsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property teller() As telr()
            Get
                ' Returns the live array, which may be Nothing or empty after deserialization
                ' depending on whether the wrapper element was present.
                Return Me.tellerField
            End Get
            Set
                ' Stores the caller's array reference, so later changes to that array show through
                ' this property.
                Me.tellerField = value
            End Set
        End Property
    End Class
    
End Namespace
