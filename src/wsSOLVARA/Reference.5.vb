' Declares plain data classes that XmlSerializer reads from and writes to the service's XML
' messages. Each class is mapped by its XmlType attribute to the same XML namespace. Data nests
' through array properties: Races.rac holds raceinfo, raceinfo.ent holds runnersinfo,
' runnersinfo.run holds runsExtended, Runners.run holds racrunnersinfo, whose run holds
' racruninfo, and Tracks.trk holds tracksinfo, whose ptd holds poolinfo. Every property is a bare
' get/set over its own private field, with no validation, derived values or state shared between
' instances. Option Strict Off allows implicit narrowing conversions and late binding in this
' file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsSOLVARA
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.amtote.com/")>  _
    Partial Public Class EventInfo
        
        ''' <summary>
        ''' XmlSerializer writes each property of EventInfo as a child element named exactly like
        ''' the property, since no XmlElement attribute renames any of them. Renaming a property
        ''' therefore renames its element, and instances would no longer match messages that use the
        ''' old name. The class has only the implicit parameterless constructor, which the
        ''' serializer needs in order to create instances, so any constructor added with parameters
        ''' must come with a parameterless one.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' tid, trk, nat, dat, sig and spt also appear in tracksinfo and tracksMonitorinfo with the
        ''' same String type, so values can be copied across those classes member by member without
        ''' conversion.
        ''' </summary>
        Private tidField As String
        
        Private trkField As String
        
        Private natField As String
        
        ''' <summary>
        ''' dat is held as a String, so the element text is stored exactly as it arrives; no date
        ''' format is parsed or checked here, and any date handling is left to the caller.
        ''' </summary>
        Private datField As String
        
        Private sigField As String
        
        Private sptField As String
        
        ''' <summary>
        ''' nrs, rcs and rce are Integer, so the serializer parses their element text as xs:int.
        ''' Text that is not a valid integer makes the whole Deserialize call throw. An absent
        ''' element leaves the field at its default 0, which cannot be told apart from a real 0.
        ''' </summary>
        Private nrsField As Integer
        
        Private rcsField As Integer
        
        Private rceField As Integer
        
        ''' <summary>
        ''' Holds the EventRaceInfo items. Nothing here keeps its length in step with nrs, rcs or
        ''' rce, so a loop over the items should use rac.Length after checking rac for Nothing. The
        ''' field stays Nothing until a rac element is read or the setter is called.
        ''' </summary>
        Private racField() As EventRaceInfo
        
        '''<remarks/>
        Public Property exm() As String
            Get
                ' The DebuggerStepThrough attribute on the class makes the debugger step over
                ' accessors like this one rather than into them.
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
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
        Public Property nat() As String
            Get
                Return Me.natField
            End Get
            Set
                Me.natField = value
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
        Public Property nrs() As Integer
            Get
                Return Me.nrsField
            End Get
            Set
                Me.nrsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rcs() As Integer
            Get
                Return Me.rcsField
            End Get
            Set
                Me.rcsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rce() As Integer
            Get
                Return Me.rceField
            End Get
            Set
                Me.rceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rac() As EventRaceInfo()
            Get
                ' Returns the stored array reference itself, so a change a caller makes to one of
                ' its elements is seen by every other code path that reads this EventInfo.
                Return Me.racField
            End Get
            Set
                ' Stores the given array reference as it is, including Nothing. Arrays are
                ' reference types, so later changes the caller makes to that same array show
                ' through this property.
                Me.racField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.amtote.com/")>  _
    Partial Public Class racruninfo
        
        ''' <summary>
        ''' racruninfo is the item type of racrunnersinfo.run. It has the same five scalar members
        ''' as racrunnersinfo but no nested array. The two are separate classes, so a member added
        ''' to one is not present in the other. stl is Integer and stays 0 when its element is
        ''' missing.
        ''' </summary>
        Private stlField As Integer
        
        ''' <summary>
        ''' pst is a String here and in racrunnersinfo, but an Integer in runsExtended and
        ''' runnersinfo. Under Option Strict Off, assigning this String to one of those Integer
        ''' members converts it implicitly, and the assignment throws InvalidCastException when the
        ''' text is not numeric.
        ''' </summary>
        Private pstField As String
        
        ''' <summary>
        ''' nam, img and jky are Strings. While one of them is Nothing, the serializer omits its
        ''' element from the output, because reference-type members without an IsNullable setting
        ''' are skipped when null.
        ''' </summary>
        Private namField As String
        
        Private imgField As String
        
        Private jkyField As String
        
        '''<remarks/>
        Public Property stl() As Integer
            Get
                Return Me.stlField
            End Get
            Set
                ' Any Integer is accepted, including negative values, and is later serialized
                ' exactly as stored, since no range is checked here.
                Me.stlField = value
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
        
        '''<remarks/>
        Public Property img() As String
            Get
                Return Me.imgField
            End Get
            Set
                Me.imgField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property jky() As String
            Get
                Return Me.jkyField
            End Get
            Set
                Me.jkyField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.amtote.com/")>  _
    Partial Public Class racrunnersinfo
        
        ''' <summary>
        ''' racrunnersinfo is the item type of Runners.run. It repeats racruninfo's stl, pst, nam,
        ''' img and jky with the same types and adds run, an array of racruninfo, which gives a
        ''' two-level runner list.
        ''' </summary>
        Private stlField As Integer
        
        Private pstField As String
        
        Private namField As String
        
        Private imgField As String
        
        Private jkyField As String
        
        ''' <summary>
        ''' This nested array of racruninfo stays Nothing when no run element is present and becomes
        ''' a zero-length array when the element is present but empty. Code walking
        ''' Runners.run(i).run(j) has to test each level for Nothing before reading Length.
        ''' </summary>
        Private runField() As racruninfo
        
        '''<remarks/>
        Public Property stl() As Integer
            Get
                Return Me.stlField
            End Get
            Set
                Me.stlField = value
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
        
        '''<remarks/>
        Public Property img() As String
            Get
                Return Me.imgField
            End Get
            Set
                Me.imgField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property jky() As String
            Get
                Return Me.jkyField
            End Get
            Set
                Me.jkyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property run() As racruninfo()
            Get
                ' Returns the live array, so replacing an element through the returned reference
                ' changes this object's content directly.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.amtote.com/")>  _
    Partial Public Class Runners
        
        ''' <summary>
        ''' Runners is a container whose run array holds racrunnersinfo items. rac is an Integer
        ''' here, the same as raceinfo.rac, but it is a String in racePoolinfo and an array in
        ''' several other classes, so the name rac does not mean one type across this file.
        ''' </summary>
        Private exmField As String
        
        Private tidField As String
        
        ''' <summary>
        ''' Because rac is an Integer, a rac element whose text is not a valid xs:int makes
        ''' deserialization of the whole message throw, not only this member's.
        ''' </summary>
        Private racField As Integer
        
        ''' <summary>
        ''' nrn is stored as received and is not derived from run. Setting run does not update it:
        ''' on a new instance, assigning a three-item array to run leaves nrn at 0.
        ''' </summary>
        Private nrnField As Integer
        
        ''' <summary>
        ''' Holds the racrunnersinfo items. Each of them may carry its own run array, so the list is
        ''' two arrays deep below Runners.
        ''' </summary>
        Private runField() As racrunnersinfo
        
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
        Public Property tid() As String
            Get
                Return Me.tidField
            End Get
            Set
                Me.tidField = value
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
        Public Property nrn() As Integer
            Get
                Return Me.nrnField
            End Get
            Set
                Me.nrnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property run() As racrunnersinfo()
            Get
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.amtote.com/")>  _
    Partial Public Class runsExtended
        
        ''' <summary>
        ''' runsExtended is the item type of runnersinfo.run. Its 40 properties match the first 40
        ''' of runnersinfo in name, order and type, but the classes are not related by inheritance.
        ''' A value of one cannot be assigned to a variable of the other, so copying between them
        ''' has to be done property by property.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' pst and stl are the only Integer members of this class. Their element text must be a
        ''' valid xs:int or deserialization throws, and each defaults to 0 when its element is
        ''' absent.
        ''' </summary>
        Private pstField As Integer
        
        Private stlField As Integer
        
        ''' <summary>
        ''' The remaining 38 members, from nam through pye, are Strings stored as received; none of
        ''' them is parsed, trimmed or range-checked by this class.
        ''' </summary>
        Private namField As String
        
        Private jkyField As String
        
        Private slkField As String
        
        Private imgField As String
        
        Private mlnField As String
        
        Private kenField As String
        
        Private trnField As String
        
        Private wgtField As String
        
        Private btmField As String
        
        Private hgdField As String
        
        Private lgdField As String
        
        Private colField As String
        
        Private genField As String
        
        Private wlpField As String
        
        Private sirField As String
        
        Private damField As String
        
        Private ownField As String
        
        ''' <summary>
        ''' pps, pp1, pp2 and pp3 are four independent Strings; nothing here relates one to another
        ''' or requires any of them to be set.
        ''' </summary>
        Private ppsField As String
        
        Private pp1Field As String
        
        Private pp2Field As String
        
        Private pp3Field As String
        
        ''' <summary>
        ''' gds, gd1, gd2 and gd3 follow the same four-member pattern as pps through pp3, each an
        ''' independent String with no shared logic.
        ''' </summary>
        Private gdsField As String
        
        Private gd1Field As String
        
        Private gd2Field As String
        
        Private gd3Field As String
        
        ''' <summary>
        ''' ctk and cyr, cyw, cyp, cys and cye form a group of six Strings, and ptk with pyr through
        ''' pye repeat that six-member pattern below. Every member of both groups is independent and
        ''' unparsed.
        ''' </summary>
        Private ctkField As String
        
        Private cyrField As String
        
        Private cywField As String
        
        Private cypField As String
        
        Private cysField As String
        
        Private cyeField As String
        
        ''' <summary>
        ''' ptk through pye mirror ctk through cye member for member, so code handling one group
        ''' must be kept in step by hand with code handling the other.
        ''' </summary>
        Private ptkField As String
        
        Private pyrField As String
        
        Private pywField As String
        
        Private pypField As String
        
        Private pysField As String
        
        Private pyeField As String
        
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
        Public Property pst() As Integer
            Get
                ' The getter returns the Integer as stored, which is 0 on an instance whose pst
                ' element never arrived.
                Return Me.pstField
            End Get
            Set
                Me.pstField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property stl() As Integer
            Get
                Return Me.stlField
            End Get
            Set
                Me.stlField = value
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
        Public Property jky() As String
            Get
                Return Me.jkyField
            End Get
            Set
                Me.jkyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property slk() As String
            Get
                Return Me.slkField
            End Get
            Set
                Me.slkField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property img() As String
            Get
                Return Me.imgField
            End Get
            Set
                Me.imgField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property mln() As String
            Get
                Return Me.mlnField
            End Get
            Set
                Me.mlnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ken() As String
            Get
                Return Me.kenField
            End Get
            Set
                Me.kenField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property trn() As String
            Get
                Return Me.trnField
            End Get
            Set
                Me.trnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property wgt() As String
            Get
                Return Me.wgtField
            End Get
            Set
                Me.wgtField = value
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
        Public Property hgd() As String
            Get
                Return Me.hgdField
            End Get
            Set
                Me.hgdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lgd() As String
            Get
                Return Me.lgdField
            End Get
            Set
                Me.lgdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property col() As String
            Get
                Return Me.colField
            End Get
            Set
                Me.colField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property gen() As String
            Get
                Return Me.genField
            End Get
            Set
                Me.genField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property wlp() As String
            Get
                Return Me.wlpField
            End Get
            Set
                Me.wlpField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sir() As String
            Get
                Return Me.sirField
            End Get
            Set
                Me.sirField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dam() As String
            Get
                Return Me.damField
            End Get
            Set
                Me.damField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property own() As String
            Get
                Return Me.ownField
            End Get
            Set
                Me.ownField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pps() As String
            Get
                Return Me.ppsField
            End Get
            Set
                Me.ppsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pp1() As String
            Get
                Return Me.pp1Field
            End Get
            Set
                Me.pp1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pp2() As String
            Get
                Return Me.pp2Field
            End Get
            Set
                Me.pp2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pp3() As String
            Get
                Return Me.pp3Field
            End Get
            Set
                Me.pp3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property gds() As String
            Get
                Return Me.gdsField
            End Get
            Set
                Me.gdsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property gd1() As String
            Get
                Return Me.gd1Field
            End Get
            Set
                Me.gd1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property gd2() As String
            Get
                Return Me.gd2Field
            End Get
            Set
                Me.gd2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property gd3() As String
            Get
                Return Me.gd3Field
            End Get
            Set
                Me.gd3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ctk() As String
            Get
                Return Me.ctkField
            End Get
            Set
                Me.ctkField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cyr() As String
            Get
                Return Me.cyrField
            End Get
            Set
                Me.cyrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cyw() As String
            Get
                Return Me.cywField
            End Get
            Set
                Me.cywField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cyp() As String
            Get
                Return Me.cypField
            End Get
            Set
                Me.cypField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cys() As String
            Get
                Return Me.cysField
            End Get
            Set
                Me.cysField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cye() As String
            Get
                Return Me.cyeField
            End Get
            Set
                Me.cyeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ptk() As String
            Get
                Return Me.ptkField
            End Get
            Set
                Me.ptkField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pyr() As String
            Get
                Return Me.pyrField
            End Get
            Set
                Me.pyrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pyw() As String
            Get
                Return Me.pywField
            End Get
            Set
                Me.pywField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pyp() As String
            Get
                Return Me.pypField
            End Get
            Set
                Me.pypField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pys() As String
            Get
                Return Me.pysField
            End Get
            Set
                Me.pysField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pye() As String
            Get
                Return Me.pyeField
            End Get
            Set
                ' Last member of runsExtended. The same pye member in runnersinfo is a separate
                ' field, so setting one never changes the other.
                Me.pyeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.amtote.com/")>  _
    Partial Public Class runnersinfo
        
        ''' <summary>
        ''' runnersinfo is the item type of raceinfo.ent. Its first 40 members mirror runsExtended
        ''' one for one, and it adds nex and run. Each class declares its own fields, so a member
        ''' added to one is present in the other only if it is added there as well.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' pst and stl are Integer, as in runsExtended; they are a String and an Integer in
        ''' racrunnersinfo and racruninfo, so copying pst from those classes needs a conversion.
        ''' </summary>
        Private pstField As Integer
        
        Private stlField As Integer
        
        ''' <summary>
        ''' Like the members after it up to pye, nam is a String stored without parsing; a Nothing
        ''' value leaves its element out of the serialized output.
        ''' </summary>
        Private namField As String
        
        Private jkyField As String
        
        Private slkField As String
        
        Private imgField As String
        
        Private mlnField As String
        
        Private kenField As String
        
        Private trnField As String
        
        Private wgtField As String
        
        Private btmField As String
        
        Private hgdField As String
        
        Private lgdField As String
        
        Private colField As String
        
        Private genField As String
        
        Private wlpField As String
        
        Private sirField As String
        
        Private damField As String
        
        Private ownField As String
        
        Private ppsField As String
        
        Private pp1Field As String
        
        Private pp2Field As String
        
        Private pp3Field As String
        
        Private gdsField As String
        
        Private gd1Field As String
        
        Private gd2Field As String
        
        Private gd3Field As String
        
        Private ctkField As String
        
        Private cyrField As String
        
        Private cywField As String
        
        Private cypField As String
        
        Private cysField As String
        
        Private cyeField As String
        
        Private ptkField As String
        
        Private pyrField As String
        
        Private pywField As String
        
        Private pypField As String
        
        Private pysField As String
        
        Private pyeField As String
        
        ''' <summary>
        ''' nex is an Integer stored as received. Nothing here compares it with run.Length, and a
        ''' missing nex element leaves it at 0.
        ''' </summary>
        Private nexField As Integer
        
        ''' <summary>
        ''' This array of runsExtended is the third level below Races, reached as
        ''' Races.rac(i).ent(j).run(k). Its items carry the same members as this class minus nex and
        ''' run, so the nesting ends there.
        ''' </summary>
        Private runField() As runsExtended
        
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
        Public Property pst() As Integer
            Get
                Return Me.pstField
            End Get
            Set
                Me.pstField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property stl() As Integer
            Get
                Return Me.stlField
            End Get
            Set
                Me.stlField = value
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
        Public Property jky() As String
            Get
                Return Me.jkyField
            End Get
            Set
                Me.jkyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property slk() As String
            Get
                Return Me.slkField
            End Get
            Set
                Me.slkField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property img() As String
            Get
                Return Me.imgField
            End Get
            Set
                Me.imgField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property mln() As String
            Get
                Return Me.mlnField
            End Get
            Set
                Me.mlnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ken() As String
            Get
                Return Me.kenField
            End Get
            Set
                Me.kenField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property trn() As String
            Get
                Return Me.trnField
            End Get
            Set
                Me.trnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property wgt() As String
            Get
                Return Me.wgtField
            End Get
            Set
                Me.wgtField = value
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
        Public Property hgd() As String
            Get
                Return Me.hgdField
            End Get
            Set
                Me.hgdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lgd() As String
            Get
                Return Me.lgdField
            End Get
            Set
                Me.lgdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property col() As String
            Get
                Return Me.colField
            End Get
            Set
                Me.colField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property gen() As String
            Get
                Return Me.genField
            End Get
            Set
                Me.genField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property wlp() As String
            Get
                Return Me.wlpField
            End Get
            Set
                Me.wlpField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sir() As String
            Get
                Return Me.sirField
            End Get
            Set
                Me.sirField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dam() As String
            Get
                Return Me.damField
            End Get
            Set
                Me.damField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property own() As String
            Get
                Return Me.ownField
            End Get
            Set
                Me.ownField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pps() As String
            Get
                Return Me.ppsField
            End Get
            Set
                Me.ppsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pp1() As String
            Get
                Return Me.pp1Field
            End Get
            Set
                Me.pp1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pp2() As String
            Get
                Return Me.pp2Field
            End Get
            Set
                Me.pp2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pp3() As String
            Get
                Return Me.pp3Field
            End Get
            Set
                Me.pp3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property gds() As String
            Get
                Return Me.gdsField
            End Get
            Set
                Me.gdsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property gd1() As String
            Get
                Return Me.gd1Field
            End Get
            Set
                Me.gd1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property gd2() As String
            Get
                Return Me.gd2Field
            End Get
            Set
                Me.gd2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property gd3() As String
            Get
                Return Me.gd3Field
            End Get
            Set
                Me.gd3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ctk() As String
            Get
                Return Me.ctkField
            End Get
            Set
                Me.ctkField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cyr() As String
            Get
                Return Me.cyrField
            End Get
            Set
                Me.cyrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cyw() As String
            Get
                Return Me.cywField
            End Get
            Set
                Me.cywField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cyp() As String
            Get
                Return Me.cypField
            End Get
            Set
                Me.cypField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cys() As String
            Get
                Return Me.cysField
            End Get
            Set
                Me.cysField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cye() As String
            Get
                Return Me.cyeField
            End Get
            Set
                Me.cyeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ptk() As String
            Get
                Return Me.ptkField
            End Get
            Set
                Me.ptkField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pyr() As String
            Get
                Return Me.pyrField
            End Get
            Set
                Me.pyrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pyw() As String
            Get
                Return Me.pywField
            End Get
            Set
                Me.pywField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pyp() As String
            Get
                Return Me.pypField
            End Get
            Set
                Me.pypField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pys() As String
            Get
                Return Me.pysField
            End Get
            Set
                Me.pysField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pye() As String
            Get
                Return Me.pyeField
            End Get
            Set
                Me.pyeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nex() As Integer
            Get
                Return Me.nexField
            End Get
            Set
                Me.nexField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property run() As runsExtended()
            Get
                ' Returns the live array reference, which is Nothing if no run element was read
                ' and nothing was assigned.
                Return Me.runField
            End Get
            Set
                ' Stores the reference without copying it, so two runnersinfo objects given the
                ' same array share its items.
                Me.runField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.amtote.com/")>  _
    Partial Public Class raceinfo
        
        ''' <summary>
        ''' raceinfo is the item type of Races.rac and owns the ent list of runnersinfo. Its run
        ''' member is a single String, not an array. The name run therefore means a nested list in
        ''' Runners, racrunnersinfo and runnersinfo, but plain text here.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' tid, trk, dat and sig are Strings shared by name and type with EventInfo and tracksinfo;
        ''' rid appears only in this class.
        ''' </summary>
        Private tidField As String
        
        Private trkField As String
        
        Private ridField As String
        
        Private datField As String
        
        Private sigField As String
        
        ''' <summary>
        ''' rac is Integer here, in Runners, poolinfo, raceMonitorInfo and poolMonitorInfo. Element
        ''' text that is not a valid integer makes the whole Deserialize call throw rather than
        ''' affecting just this member.
        ''' </summary>
        Private racField As Integer
        
        Private grdField As String
        
        ''' <summary>
        ''' dst and ptm are Strings stored as received; no unit or format is applied to them by this
        ''' class.
        ''' </summary>
        Private dstField As String
        
        Private ptmField As String
        
        ''' <summary>
        ''' mxr, rof, res and nrn, along with rac, are the Integer members of raceinfo. Each
        ''' defaults to 0 when its element is absent, so 0 can mean either a real zero or a missing
        ''' element.
        ''' </summary>
        Private mxrField As Integer
        
        ''' <summary>
        ''' run is declared as String, unlike every other run member in this file, which is an
        ''' array.
        ''' </summary>
        Private runField As String
        
        Private scrField As String
        
        ''' <summary>
        ''' znh, zna, znb and znf are four independent Strings; no code here relates them or
        ''' requires any of them to be present.
        ''' </summary>
        Private znhField As String
        
        Private znaField As String
        
        Private znbField As String
        
        Private znfField As String
        
        Private se1Field As String
        
        ''' <summary>
        ''' pls and pll also appear as Strings in raceMonitorInfo, and pls appears as a String in
        ''' racePoolinfo, so these values can be copied into those classes without conversion.
        ''' </summary>
        Private plsField As String
        
        Private pllField As String
        
        Private pmuField As String
        
        Private pmbField As String
        
        Private lgsField As String
        
        ''' <summary>
        ''' ptd is a String here but an array of poolinfo in tracksinfo and an array of
        ''' poolMonitorInfo in tracksMonitorinfo, so the same member name carries different shapes
        ''' in different classes.
        ''' </summary>
        Private ptdField As String
        
        Private rofField As Integer
        
        Private resField As Integer
        
        ''' <summary>
        ''' odd is a String here, as it is in tracksinfo and tracksMonitorinfo; it is not parsed in
        ''' any of them.
        ''' </summary>
        Private oddField As String
        
        Private nrnField As Integer
        
        ''' <summary>
        ''' Holds the runnersinfo items. nrn is a separate value, so a caller that needs the item
        ''' count should read ent.Length after checking that ent is not Nothing.
        ''' </summary>
        Private entField() As runnersinfo
        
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
        Public Property rid() As String
            Get
                Return Me.ridField
            End Get
            Set
                Me.ridField = value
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
        Public Property grd() As String
            Get
                Return Me.grdField
            End Get
            Set
                Me.grdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dst() As String
            Get
                Return Me.dstField
            End Get
            Set
                Me.dstField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ptm() As String
            Get
                Return Me.ptmField
            End Get
            Set
                Me.ptmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property mxr() As Integer
            Get
                Return Me.mxrField
            End Get
            Set
                Me.mxrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property run() As String
            Get
                Return Me.runField
            End Get
            Set
                Me.runField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property scr() As String
            Get
                Return Me.scrField
            End Get
            Set
                Me.scrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property znh() As String
            Get
                Return Me.znhField
            End Get
            Set
                Me.znhField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property zna() As String
            Get
                Return Me.znaField
            End Get
            Set
                Me.znaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property znb() As String
            Get
                Return Me.znbField
            End Get
            Set
                Me.znbField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property znf() As String
            Get
                Return Me.znfField
            End Get
            Set
                Me.znfField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property se1() As String
            Get
                Return Me.se1Field
            End Get
            Set
                Me.se1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pls() As String
            Get
                Return Me.plsField
            End Get
            Set
                Me.plsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pll() As String
            Get
                Return Me.pllField
            End Get
            Set
                Me.pllField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pmu() As String
            Get
                Return Me.pmuField
            End Get
            Set
                Me.pmuField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pmb() As String
            Get
                Return Me.pmbField
            End Get
            Set
                Me.pmbField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lgs() As String
            Get
                Return Me.lgsField
            End Get
            Set
                Me.lgsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ptd() As String
            Get
                Return Me.ptdField
            End Get
            Set
                Me.ptdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rof() As Integer
            Get
                Return Me.rofField
            End Get
            Set
                Me.rofField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property res() As Integer
            Get
                Return Me.resField
            End Get
            Set
                Me.resField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property odd() As String
            Get
                Return Me.oddField
            End Get
            Set
                Me.oddField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nrn() As Integer
            Get
                Return Me.nrnField
            End Get
            Set
                Me.nrnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ent() As runnersinfo()
            Get
                ' Returns the stored array itself. Sorting or editing it in place changes the
                ' order and content this raceinfo serializes.
                Return Me.entField
            End Get
            Set
                Me.entField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.amtote.com/")>  _
    Partial Public Class Races
        
        ''' <summary>
        ''' Races is the outer container of the raceinfo tree. exm is a String declared first in
        ''' EventInfo, Runners, runsExtended, runnersinfo, raceinfo, Races, RacesPools and Tracks.
        ''' Each class keeps its own copy, and nothing passes exm from a container down to its
        ''' items.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' nrs is stored independently of rac. A new Races has nrs 0 and rac Nothing, and assigning
        ''' rac leaves nrs unchanged.
        ''' </summary>
        Private nrsField As Integer
        
        ''' <summary>
        ''' Holds the raceinfo items. A full walk is Races.rac(i).ent(j).run(k), and any of those
        ''' three arrays may be Nothing when its element was absent from the message.
        ''' </summary>
        Private racField() As raceinfo
        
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
        Public Property nrs() As Integer
            Get
                Return Me.nrsField
            End Get
            Set
                Me.nrsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rac() As raceinfo()
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.amtote.com/")>  _
    Partial Public Class racePoolinfo
        
        ''' <summary>
        ''' racePoolinfo is the item type of RacesPools.rac. All three of its members are Strings,
        ''' so none of them can cause a number-format failure during deserialization.
        ''' </summary>
        Private tidField As String
        
        ''' <summary>
        ''' rac is a String here although raceinfo.rac and poolinfo.rac are Integer. Matching a
        ''' racePoolinfo to a raceinfo needs a conversion such as CStr(race.rac) = pool.rac.
        ''' Compared as text, a pool value of "05" does not equal CStr(5), which is "5".
        ''' </summary>
        Private racField As String
        
        ''' <summary>
        ''' pls is the same String member that raceinfo and raceMonitorInfo carry, stored here
        ''' without any change.
        ''' </summary>
        Private plsField As String
        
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
        Public Property rac() As String
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pls() As String
            Get
                Return Me.plsField
            End Get
            Set
                Me.plsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.amtote.com/")>  _
    Partial Public Class RacesPools
        
        ''' <summary>
        ''' RacesPools has the same shape as Races (exm, nrs, rac), but its rac holds racePoolinfo
        ''' instead of raceinfo. The two are distinct types, so code written against one does not
        ''' accept the other.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' nrs is not tied to rac.Length; both are set separately, and a new instance has nrs 0
        ''' with rac Nothing.
        ''' </summary>
        Private nrsField As Integer
        
        ''' <summary>
        ''' This array of racePoolinfo stays Nothing when no rac element is present and becomes
        ''' zero-length when the element is present but empty.
        ''' </summary>
        Private racField() As racePoolinfo
        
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
        Public Property nrs() As Integer
            Get
                Return Me.nrsField
            End Get
            Set
                Me.nrsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rac() As racePoolinfo()
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.amtote.com/")>  _
    Partial Public Class poolinfo
        
        ''' <summary>
        ''' poolinfo is the item type of tracksinfo.ptd. It has the same two members and types as
        ''' poolMonitorInfo, yet the two are separate classes. A tracksinfo.ptd array cannot be
        ''' assigned to tracksMonitorinfo.ptd without building new items.
        ''' </summary>
        Private racField As Integer
        
        ''' <summary>
        ''' txt is a String stored as received; a Nothing value leaves its element out of the
        ''' output.
        ''' </summary>
        Private txtField As String
        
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
        Public Property txt() As String
            Get
                Return Me.txtField
            End Get
            Set
                Me.txtField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.amtote.com/")>  _
    Partial Public Class tracksinfo
        
        ''' <summary>
        ''' tracksinfo is the item type of Tracks.trk. tdx and lnk are Integers that default to 0.
        ''' tdx also appears in tracksMonitorinfo, while lnk and tcd exist only in this class.
        ''' </summary>
        Private tdxField As Integer
        
        Private lnkField As Integer
        
        ''' <summary>
        ''' tid, dat, sig, trk, nat and spt match EventInfo's members of the same names and types,
        ''' so an EventInfo can be filled from a tracksinfo by direct assignment of those six.
        ''' </summary>
        Private tidField As String
        
        Private tcdField As String
        
        Private datField As String
        
        Private sigField As String
        
        Private trkField As String
        
        Private natField As String
        
        Private sptField As String
        
        ''' <summary>
        ''' nrs, rcs, rce, crc, res, mtp, stp and dun are the Integer members that follow. Each must
        ''' parse as xs:int when read and defaults to 0 when absent, so 0 can mean either a real
        ''' zero or a missing element.
        ''' </summary>
        Private nrsField As Integer
        
        Private rcsField As Integer
        
        Private rceField As Integer
        
        Private crcField As Integer
        
        Private resField As Integer
        
        Private mtpField As Integer
        
        Private stpField As Integer
        
        Private dunField As Integer
        
        Private oddField As String
        
        ''' <summary>
        ''' sts is a String stored as received; no code here limits it to a fixed set of values.
        ''' </summary>
        Private stsField As String
        
        ''' <summary>
        ''' Holds the poolinfo items and stays Nothing when no ptd element was read, so callers must
        ''' check it before iterating.
        ''' </summary>
        Private ptdField() As poolinfo
        
        '''<remarks/>
        Public Property tdx() As Integer
            Get
                Return Me.tdxField
            End Get
            Set
                Me.tdxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lnk() As Integer
            Get
                Return Me.lnkField
            End Get
            Set
                Me.lnkField = value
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
        Public Property sig() As String
            Get
                Return Me.sigField
            End Get
            Set
                Me.sigField = value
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
        Public Property spt() As String
            Get
                Return Me.sptField
            End Get
            Set
                Me.sptField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nrs() As Integer
            Get
                Return Me.nrsField
            End Get
            Set
                Me.nrsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rcs() As Integer
            Get
                Return Me.rcsField
            End Get
            Set
                ' Any Integer is stored without a range check; a negative rcs is kept and later
                ' serialized as given.
                Me.rcsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rce() As Integer
            Get
                Return Me.rceField
            End Get
            Set
                Me.rceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property crc() As Integer
            Get
                Return Me.crcField
            End Get
            Set
                Me.crcField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property res() As Integer
            Get
                Return Me.resField
            End Get
            Set
                Me.resField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property mtp() As Integer
            Get
                Return Me.mtpField
            End Get
            Set
                Me.mtpField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property stp() As Integer
            Get
                Return Me.stpField
            End Get
            Set
                Me.stpField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dun() As Integer
            Get
                Return Me.dunField
            End Get
            Set
                Me.dunField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property odd() As String
            Get
                Return Me.oddField
            End Get
            Set
                Me.oddField = value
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
        Public Property ptd() As poolinfo()
            Get
                Return Me.ptdField
            End Get
            Set
                Me.ptdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.amtote.com/")>  _
    Partial Public Class Tracks
        
        ''' <summary>
        ''' Tracks is the outer container for tracksinfo items, and it is the only class in this
        ''' file with a Boolean member.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' bal, job, tx1 and tx2 are Strings stored as received; none is parsed or checked here.
        ''' </summary>
        Private balField As String
        
        Private jobField As String
        
        Private tx1Field As String
        
        Private tx2Field As String
        
        ''' <summary>
        ''' exc is a Boolean, so its element text must be a valid xs:boolean (true, false, 1 or 0)
        ''' or deserialization throws. An absent element leaves it False.
        ''' </summary>
        Private excField As Boolean
        
        ''' <summary>
        ''' nts is stored apart from trk and is not updated when trk is set. On a new instance,
        ''' assigning a two-item array to trk leaves nts at 0.
        ''' </summary>
        Private ntsField As Integer
        
        ''' <summary>
        ''' Holds the tracksinfo items, each with its own ptd array of poolinfo, so a full walk is
        ''' Tracks.trk(i).ptd(j) with a Nothing check at each level.
        ''' </summary>
        Private trkField() As tracksinfo
        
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
        Public Property exc() As Boolean
            Get
                Return Me.excField
            End Get
            Set
                Me.excField = value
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
        Public Property trk() As tracksinfo()
            Get
                Return Me.trkField
            End Get
            Set
                Me.trkField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.amtote.com/")>  _
    Partial Public Class raceMonitorInfo
        
        ''' <summary>
        ''' raceMonitorInfo is the item type of tracksMonitorinfo.rac. It carries rac, pls and pll
        ''' with the same types they have in raceinfo, so its values can be copied from a raceinfo
        ''' without conversion.
        ''' </summary>
        Private racField As Integer
        
        ''' <summary>
        ''' pls and pll are Strings; while either is Nothing, its element is omitted from the
        ''' serialized output.
        ''' </summary>
        Private plsField As String
        
        Private pllField As String
        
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
        Public Property pls() As String
            Get
                Return Me.plsField
            End Get
            Set
                Me.plsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pll() As String
            Get
                Return Me.pllField
            End Get
            Set
                Me.pllField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.amtote.com/")>  _
    Partial Public Class poolMonitorInfo
        
        ''' <summary>
        ''' poolMonitorInfo is the item type of tracksMonitorinfo.ptd. Its rac is an Integer and its
        ''' txt a String, matching poolinfo member for member.
        ''' </summary>
        Private racField As Integer
        
        Private txtField As String
        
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
        Public Property txt() As String
            Get
                Return Me.txtField
            End Get
            Set
                Me.txtField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.amtote.com/")>  _
    Partial Public Class tracksMonitorinfo
        
        ''' <summary>
        ''' tracksMonitorinfo holds the scalar members of tracksinfo, minus lnk and tcd, in the same
        ''' order and types, plus two arrays: ptd of poolMonitorInfo and rac of raceMonitorInfo. It
        ''' is not derived from tracksinfo, so instances of the two cannot be used in place of each
        ''' other.
        ''' </summary>
        Private tdxField As Integer
        
        Private tidField As String
        
        Private datField As String
        
        Private sigField As String
        
        Private trkField As String
        
        Private natField As String
        
        Private sptField As String
        
        ''' <summary>
        ''' nrs through dun are Integer members that default to 0 when absent, exactly as in
        ''' tracksinfo.
        ''' </summary>
        Private nrsField As Integer
        
        Private rcsField As Integer
        
        Private rceField As Integer
        
        Private crcField As Integer
        
        Private resField As Integer
        
        Private mtpField As Integer
        
        Private stpField As Integer
        
        Private dunField As Integer
        
        Private oddField As String
        
        Private stsField As String
        
        ''' <summary>
        ''' ptd and rac are filled independently. Nothing here checks that a poolMonitorInfo.rac
        ''' value matches any raceMonitorInfo.rac in the other array.
        ''' </summary>
        Private ptdField() As poolMonitorInfo
        
        ''' <summary>
        ''' rac here is an array of raceMonitorInfo, whereas tracksinfo has no rac member and
        ''' raceinfo.rac is an Integer.
        ''' </summary>
        Private racField() As raceMonitorInfo
        
        '''<remarks/>
        Public Property tdx() As Integer
            Get
                Return Me.tdxField
            End Get
            Set
                Me.tdxField = value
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
        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set
                Me.datField = value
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
        Public Property spt() As String
            Get
                Return Me.sptField
            End Get
            Set
                Me.sptField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nrs() As Integer
            Get
                Return Me.nrsField
            End Get
            Set
                Me.nrsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rcs() As Integer
            Get
                Return Me.rcsField
            End Get
            Set
                Me.rcsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rce() As Integer
            Get
                Return Me.rceField
            End Get
            Set
                Me.rceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property crc() As Integer
            Get
                Return Me.crcField
            End Get
            Set
                Me.crcField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property res() As Integer
            Get
                Return Me.resField
            End Get
            Set
                Me.resField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property mtp() As Integer
            Get
                Return Me.mtpField
            End Get
            Set
                Me.mtpField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property stp() As Integer
            Get
                Return Me.stpField
            End Get
            Set
                Me.stpField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dun() As Integer
            Get
                Return Me.dunField
            End Get
            Set
                Me.dunField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property odd() As String
            Get
                Return Me.oddField
            End Get
            Set
                Me.oddField = value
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
        Public Property ptd() As poolMonitorInfo()
            Get
                ' Returns the live poolMonitorInfo array, which is Nothing if no ptd element was
                ' read and nothing was assigned.
                Return Me.ptdField
            End Get
            Set
                Me.ptdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rac() As raceMonitorInfo()
            Get
                ' Returns the stored raceMonitorInfo array, which is Nothing if no rac element was
                ' read and nothing was assigned, so callers should check for Nothing before
                ' indexing.
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property
    End Class
    
End Namespace
