' Defines plain data classes that XmlSerializer writes to and reads from XML, each bound by its
' XmlType attribute to one shared XML namespace. Five classes are not held by any other class
' here, and they reach the rest through array properties. FilePath holds runInfo items. Entries
' holds EntriesRaceInfo, which holds EntriesRunnerinfo. Soccer holds SoccerMatchInfo, which holds
' SoccerPropInfo. EventInfo holds EventRaceInfo, then EventRunnerinfo, then EventLineinfo, and
' Banner holds BannerTrk, which holds BannerInfo. No member runs logic: every property only reads
' or writes its own private backing field, so no call order is needed and no value is checked,
' derived or kept in step with another.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsBELSAVIK
    
    ''' <summary>
    ''' FilePath pairs scalar values with the rn array of runInfo items. The class declares no
    ''' constructor, so VB supplies the public parameterless one that XmlSerializer needs; adding a
    ''' constructor with parameters and no parameterless one would stop the serializer from creating
    ''' instances. After reading, an absent String member stays Nothing, while the Integer members
    ''' rac and pst fall back to 0, so a zero cannot be told apart from a missing element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.racefeed.example/")>  _
    Public Class FilePath
        
        ''' <summary>
        ''' Backing fields are private, but SerializableAttribute lets field-based formatters store
        ''' them by these field names. Renaming a field therefore breaks data saved by such a
        ''' formatter, even though XML output, which follows the public property names, is
        ''' unaffected.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' Here trk is a String, but in Banner the member trk is an array of BannerTrk, so the same
        ''' name carries different shapes across classes and cannot be copied from one to the other
        ''' directly.
        ''' </summary>
        Private trkField As String
        
        ''' <summary>
        ''' When a String member such as nat is Nothing, XmlSerializer leaves its element out
        ''' entirely. An empty string is still written, as an empty element, so the two states
        ''' survive a round trip as different values.
        ''' </summary>
        Private natField As String
        
        ''' <summary>
        ''' tid is a String in FilePath, Entries, EventLineinfo, EventInfo and BannerTrk alike, so
        ''' its value moves between those classes with no conversion.
        ''' </summary>
        Private tidField As String
        
        Private tcdField As String
        
        ''' <summary>
        ''' dat is held as text, not as a DateTime, so no date format is parsed or enforced. Sorting
        ''' or comparing by it works character by character, and any conversion to a date is left to
        ''' the caller, who must handle text that does not parse.
        ''' </summary>
        Private datField As String
        
        ''' <summary>
        ''' Only FilePath has yer. Because it is text, leading zeros, spaces or non-digit characters
        ''' in it survive a round trip unchanged.
        ''' </summary>
        Private yerField As String
        
        Private sigField As String
        
        Private sptField As String
        
        ''' <summary>
        ''' XmlSerializer parses Integer elements with culture-independent XML number rules. Text
        ''' such as "5a", an empty element, or a number outside the Int32 range makes reading the
        ''' whole enclosing object fail rather than yield 0.
        ''' </summary>
        Private racField As Integer
        
        ''' <summary>
        ''' This pst and runInfo.pst inside rn share a name and the Integer type, but they are
        ''' separate values, and nothing here keeps them in step.
        ''' </summary>
        Private pstField As Integer
        
        Private namField As String
        
        ''' <summary>
        ''' No member in these classes checks the length or format of a string, so callers receive
        ''' exactly the text the XML carried, surrounding spaces included.
        ''' </summary>
        Private pthField As String
        
        Private srcField As String
        
        ''' <summary>
        ''' Without XmlArray or XmlElement attributes, the serializer writes this as an rn wrapper
        ''' element holding one runInfo element per item. A Nothing array leaves the wrapper out. An
        ''' empty array writes an empty wrapper, and reading that back gives an empty array rather
        ''' than Nothing.
        ''' </summary>
        Private rnField() As runInfo
        
        ''' <summary>
        ''' XML element names come from the property names, so renaming exm or any other property
        ''' here changes the contract. When reading older XML, the serializer skips the now-unknown
        ''' element and leaves the renamed member at its default, with no error.
        ''' </summary>
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                ' Setters store the value as given, Nothing included, with no validation. The
                ' serializer calls them while reading, once for each element it finds.
                Me.exmField = value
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
        
        Public Property nat() As String
            Get
                Return Me.natField
            End Get
            Set
                Me.natField = value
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
        
        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set
                Me.datField = value
            End Set
        End Property
        
        Public Property yer() As String
            Get
                Return Me.yerField
            End Get
            Set
                Me.yerField = value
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
        
        ''' <summary>
        ''' The setter accepts any Int32, including negatives and zero, because the class enforces
        ''' no range.
        ''' </summary>
        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property
        
        Public Property pst() As Integer
            Get
                Return Me.pstField
            End Get
            Set
                Me.pstField = value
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
        
        Public Property pth() As String
            Get
                Return Me.pthField
            End Get
            Set
                Me.pthField = value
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
        
        ''' <summary>
        ''' The getter hands out the stored array reference itself, and the setter keeps the
        ''' caller's array. Changing an item of the returned array therefore changes this FilePath,
        ''' and later changes to an array passed in show up here too.
        ''' </summary>
        Public Property rn() As runInfo()
            Get
                Return Me.rnField
            End Get
            Set
                Me.rnField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' runInfo has the same two members as EntriesRunnerinfo, but it is a different type with a
    ''' different XmlType name. Array items are written under their type name, so runInfo elements
    ''' are not read where EntriesRunnerinfo items are expected, and the two classes cannot be
    ''' swapped.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.racefeed.example/")>  _
    Public Class runInfo
        
        ''' <summary>
        ''' pst is Integer here but a String in EventLineinfo and BannerInfo. Moving a value from
        ''' those classes into this one needs explicit parsing, and non-numeric text fits only the
        ''' String versions.
        ''' </summary>
        Private pstField As Integer
        
        ''' <summary>
        ''' nam is a String in every class that has it, so it copies across runInfo,
        ''' EntriesRunnerinfo, FilePath, EventLineinfo, EventRunnerinfo and BannerInfo without
        ''' conversion.
        ''' </summary>
        Private namField As String
        
        ''' <summary>
        ''' None of these classes overrides Equals, so two runInfo objects with equal pst and nam
        ''' still compare as different unless they are the same instance.
        ''' </summary>
        Public Property pst() As Integer
            Get
                Return Me.pstField
            End Get
            Set
                Me.pstField = value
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
    End Class
    
    ''' <summary>
    ''' EntriesRunnerinfo is the item type of EntriesRaceInfo.run. Its shape matches runInfo, but
    ''' XML items for it carry their own element name, so each class deserializes only its own
    ''' elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.racefeed.example/")>  _
    Public Class EntriesRunnerinfo
        
        ''' <summary>
        ''' Because pst is Integer, a missing element reads as 0 and bad text fails the whole
        ''' Entries read. Callers that treat 0 as "not set" are relying on the feed never sending a
        ''' genuine 0.
        ''' </summary>
        Private pstField As Integer
        
        Private namField As String
        
        Public Property pst() As Integer
            Get
                Return Me.pstField
            End Get
            Set
                Me.pstField = value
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
    End Class
    
    ''' <summary>
    ''' EntriesRaceInfo is the item type of Entries.rac, and it carries its own run array one level
    ''' deeper. Reading an Entries document fills the whole tree in one pass, with no later step to
    ''' wire up parents.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.racefeed.example/")>  _
    Public Class EntriesRaceInfo
        
        ''' <summary>
        ''' This rac is an Integer value, while its parent Entries uses rac for the array that holds
        ''' these items. Code navigating by name must keep the two apart.
        ''' </summary>
        Private racField As Integer
        
        ''' <summary>
        ''' grd and dst are also Strings in EventRaceInfo and EventLineinfo, so values copy between
        ''' those classes without conversion.
        ''' </summary>
        Private grdField As String
        
        Private dstField As String
        
        ''' <summary>
        ''' mxr is an Integer set independently of run, and nothing here ties it to run.Length.
        ''' Loops bounded by the array's own length stay in range whatever mxr holds.
        ''' </summary>
        Private mxrField As Integer
        
        ''' <summary>
        ''' Each item is written as an EntriesRunnerinfo element inside a run wrapper. If the array
        ''' holds an instance of a class derived from EntriesRunnerinfo, serializing fails unless
        ''' that derived type is made known to the serializer.
        ''' </summary>
        Private runField() As EntriesRunnerinfo
        
        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property
        
        Public Property grd() As String
            Get
                Return Me.grdField
            End Get
            Set
                Me.grdField = value
            End Set
        End Property
        
        Public Property dst() As String
            Get
                Return Me.dstField
            End Get
            Set
                Me.dstField = value
            End Set
        End Property
        
        Public Property mxr() As Integer
            Get
                Return Me.mxrField
            End Get
            Set
                Me.mxrField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The array is shared by reference in both directions, so one array assigned to two
        ''' EntriesRaceInfo objects makes them see each other's item changes.
        ''' </summary>
        Public Property run() As EntriesRunnerinfo()
            Get
                Return Me.runField
            End Get
            Set
                Me.runField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Entries is a top-level class whose rac array holds EntriesRaceInfo items beside the integer
    ''' nrs. The two are set separately and nothing keeps nrs equal to rac.Length, so consumers
    ''' should bound loops by the array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.racefeed.example/")>  _
    Public Class Entries
        
        Private exmField As String
        
        Private tidField As String
        
        Private tcdField As String
        
        Private trkField As String
        
        Private datField As String
        
        Private sigField As String
        
        ''' <summary>
        ''' nrs defaults to 0 when absent, while rac stays Nothing when its wrapper is absent. Code
        ''' must check rac for Nothing before taking its length rather than relying on nrs.
        ''' </summary>
        Private nrsField As Integer
        
        ''' <summary>
        ''' This rac is an array, while rac is an Integer in FilePath, EntriesRaceInfo and
        ''' EventRaceInfo and a String in EventLineinfo. The same name never guarantees the same
        ''' type across these classes.
        ''' </summary>
        Private racField() As EntriesRaceInfo
        
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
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
        
        Public Property trk() As String
            Get
                Return Me.trkField
            End Get
            Set
                Me.trkField = value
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
        
        Public Property sig() As String
            Get
                Return Me.sigField
            End Get
            Set
                Me.sigField = value
            End Set
        End Property
        
        Public Property nrs() As Integer
            Get
                Return Me.nrsField
            End Get
            Set
                Me.nrsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning Nothing is allowed and makes the serializer leave the rac wrapper out of the
        ''' output altogether.
        ''' </summary>
        Public Property rac() As EntriesRaceInfo()
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' SoccerPropInfo is the item type of SoccerMatchInfo.pr. Its pst is an Integer, so text that
    ''' is not a whole number fails the whole Soccer read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.racefeed.example/")>  _
    Public Class SoccerPropInfo
        
        Private pstField As Integer
        
        ''' <summary>
        ''' pro is free text, and the class imposes no limits on its content or length.
        ''' </summary>
        Private proField As String
        
        Public Property pst() As Integer
            Get
                Return Me.pstField
            End Get
            Set
                Me.pstField = value
            End Set
        End Property
        
        Public Property pro() As String
            Get
                Return Me.proField
            End Get
            Set
                Me.proField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' SoccerMatchInfo is the item type of Soccer.mt and holds pr, an array of SoccerPropInfo. Its
    ''' Integer members default to 0 when absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.racefeed.example/")>  _
    Public Class SoccerMatchInfo
        
        ''' <summary>
        ''' mtc is an Integer, so a missing element cannot be told apart from a sent 0.
        ''' </summary>
        Private mtcField As Integer
        
        ''' <summary>
        ''' mdt and ktm are text with no parsing, so any date or time in them is compared character
        ''' by character unless a caller converts it.
        ''' </summary>
        Private mdtField As String
        
        Private ktmField As String
        
        ''' <summary>
        ''' npr is set independently of pr and nothing ties it to pr.Length. Reading pr without
        ''' checking for Nothing fails when the pr wrapper was absent, whatever npr says.
        ''' </summary>
        Private nprField As Integer
        
        Private divField As String
        
        Private tpsField As String
        
        ''' <summary>
        ''' Items are written as SoccerPropInfo elements inside a pr wrapper element.
        ''' </summary>
        Private prField() As SoccerPropInfo
        
        Public Property mtc() As Integer
            Get
                Return Me.mtcField
            End Get
            Set
                Me.mtcField = value
            End Set
        End Property
        
        Public Property mdt() As String
            Get
                Return Me.mdtField
            End Get
            Set
                Me.mdtField = value
            End Set
        End Property
        
        Public Property ktm() As String
            Get
                Return Me.ktmField
            End Get
            Set
                Me.ktmField = value
            End Set
        End Property
        
        Public Property npr() As Integer
            Get
                Return Me.nprField
            End Get
            Set
                Me.nprField = value
            End Set
        End Property
        
        Public Property div() As String
            Get
                Return Me.divField
            End Get
            Set
                Me.divField = value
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
        
        ''' <summary>
        ''' The getter returns the live array, so sorting it in place reorders this match's items
        ''' too.
        ''' </summary>
        Public Property pr() As SoccerPropInfo()
            Get
                Return Me.prField
            End Get
            Set
                Me.prField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Soccer is a top-level class that holds mt, an array of SoccerMatchInfo, beside the integer
    ''' nmt. It shares exm, nat, spt, dat and tcd with other top-level classes, all as Strings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.racefeed.example/")>  _
    Public Class Soccer
        
        Private exmField As String
        
        Private natField As String
        
        Private sptField As String
        
        Private datField As String
        
        Private tcdField As String
        
        ''' <summary>
        ''' Among these classes only Soccer has enm. It is text and is written only when it is not
        ''' Nothing.
        ''' </summary>
        Private enmField As String
        
        ''' <summary>
        ''' nmt and mt are independent; a document can carry any nmt with any number of mt items.
        ''' </summary>
        Private nmtField As Integer
        
        ''' <summary>
        ''' A Nothing mt leaves its wrapper out, and an empty array writes an empty wrapper. Readers
        ''' see the same difference after a round trip.
        ''' </summary>
        Private mtField() As SoccerMatchInfo
        
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        Public Property nat() As String
            Get
                Return Me.natField
            End Get
            Set
                Me.natField = value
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
        
        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set
                Me.datField = value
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
        
        Public Property enm() As String
            Get
                Return Me.enmField
            End Get
            Set
                Me.enmField = value
            End Set
        End Property
        
        Public Property nmt() As Integer
            Get
                Return Me.nmtField
            End Get
            Set
                Me.nmtField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter keeps the caller's array rather than a copy, so later edits to that array
        ''' change this Soccer.
        ''' </summary>
        Public Property mt() As SoccerMatchInfo()
            Get
                Return Me.mtField
            End Get
            Set
                Me.mtField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' EventLineinfo is the item type of EventRunnerinfo.lin. Every member is a String, so nothing
    ''' is parsed or range-checked while reading, and a malformed value here can never fail
    ''' deserialization. An empty element gives an empty string, not Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.racefeed.example/")>  _
    Public Class EventLineinfo
        
        Private dbcField As String
        
        Private namField As String
        
        Private tidField As String
        
        Private datField As String
        
        Private sigField As String
        
        ''' <summary>
        ''' Unlike EventRaceInfo.rac, this rac is a String. Comparing it with the parent's Integer
        ''' rac needs a conversion that may fail on text that is not numeric.
        ''' </summary>
        Private racField As String
        
        Private grdField As String
        
        Private dstField As String
        
        Private prsField As String
        
        Private clmField As String
        
        Private wtmField As String
        
        Private gngField As String
        
        Private srfField As String
        
        Private wgtField As String
        
        ''' <summary>
        ''' pst is text here, while EventRunnerinfo.pst on the parent is an Integer, so matching a
        ''' line to its runner by pst needs parsing.
        ''' </summary>
        Private pstField As String
        
        ''' <summary>
        ''' stl is a String here but an Integer in EventRunnerinfo, so the same name holds different
        ''' types at two levels of one tree.
        ''' </summary>
        Private stlField As String
        
        Private brkField As String
        
        ''' <summary>
        ''' ca1 with by1 and ca2 with by2 are separate members. Nothing pairs them or requires both
        ''' of a pair to be set.
        ''' </summary>
        Private ca1Field As String
        
        Private by1Field As String
        
        Private ca2Field As String
        
        Private by2Field As String
        
        Private finField As String
        
        Private fbyField As String
        
        Private atmField As String
        
        Private scrField As String
        
        Private favField As String
        
        ''' <summary>
        ''' Any numeric reading of odd is left to the caller, who must handle text that does not
        ''' parse. BannerInfo.odd is also a String, so values copy between the two directly.
        ''' </summary>
        Private oddField As String
        
        Private comField As String
        
        Private jkyField As String
        
        ''' <summary>
        ''' ar1 to ar4 and aw1 to aw4 are fixed numbered members, not an array. Adding a fifth pair
        ''' means a new field and property, which changes the XML contract.
        ''' </summary>
        Private ar1Field As String
        
        Private aw1Field As String
        
        Private ar2Field As String
        
        Private aw2Field As String
        
        Private ar3Field As String
        
        Private aw3Field As String
        
        Private ar4Field As String
        
        Private aw4Field As String
        
        Private arnField As String
        
        ''' <summary>
        ''' As with every member here, the element name is the property name in the declared
        ''' namespace. Changing its case, for example to Dbc, stops old XML from filling it.
        ''' </summary>
        Public Property dbc() As String
            Get
                Return Me.dbcField
            End Get
            Set
                Me.dbcField = value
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
        
        Public Property tid() As String
            Get
                Return Me.tidField
            End Get
            Set
                Me.tidField = value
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
        
        Public Property sig() As String
            Get
                Return Me.sigField
            End Get
            Set
                Me.sigField = value
            End Set
        End Property
        
        Public Property rac() As String
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property
        
        Public Property grd() As String
            Get
                Return Me.grdField
            End Get
            Set
                Me.grdField = value
            End Set
        End Property
        
        Public Property dst() As String
            Get
                Return Me.dstField
            End Get
            Set
                Me.dstField = value
            End Set
        End Property
        
        Public Property prs() As String
            Get
                Return Me.prsField
            End Get
            Set
                Me.prsField = value
            End Set
        End Property
        
        Public Property clm() As String
            Get
                Return Me.clmField
            End Get
            Set
                Me.clmField = value
            End Set
        End Property
        
        Public Property wtm() As String
            Get
                Return Me.wtmField
            End Get
            Set
                Me.wtmField = value
            End Set
        End Property
        
        Public Property gng() As String
            Get
                Return Me.gngField
            End Get
            Set
                Me.gngField = value
            End Set
        End Property
        
        Public Property srf() As String
            Get
                Return Me.srfField
            End Get
            Set
                Me.srfField = value
            End Set
        End Property
        
        Public Property wgt() As String
            Get
                Return Me.wgtField
            End Get
            Set
                Me.wgtField = value
            End Set
        End Property
        
        Public Property pst() As String
            Get
                Return Me.pstField
            End Get
            Set
                Me.pstField = value
            End Set
        End Property
        
        Public Property stl() As String
            Get
                Return Me.stlField
            End Get
            Set
                Me.stlField = value
            End Set
        End Property
        
        Public Property brk() As String
            Get
                Return Me.brkField
            End Get
            Set
                Me.brkField = value
            End Set
        End Property
        
        Public Property ca1() As String
            Get
                Return Me.ca1Field
            End Get
            Set
                Me.ca1Field = value
            End Set
        End Property
        
        Public Property by1() As String
            Get
                Return Me.by1Field
            End Get
            Set
                Me.by1Field = value
            End Set
        End Property
        
        Public Property ca2() As String
            Get
                Return Me.ca2Field
            End Get
            Set
                Me.ca2Field = value
            End Set
        End Property
        
        Public Property by2() As String
            Get
                Return Me.by2Field
            End Get
            Set
                Me.by2Field = value
            End Set
        End Property
        
        Public Property fin() As String
            Get
                Return Me.finField
            End Get
            Set
                Me.finField = value
            End Set
        End Property
        
        Public Property fby() As String
            Get
                Return Me.fbyField
            End Get
            Set
                Me.fbyField = value
            End Set
        End Property
        
        Public Property atm() As String
            Get
                Return Me.atmField
            End Get
            Set
                Me.atmField = value
            End Set
        End Property
        
        Public Property scr() As String
            Get
                Return Me.scrField
            End Get
            Set
                Me.scrField = value
            End Set
        End Property
        
        Public Property fav() As String
            Get
                Return Me.favField
            End Get
            Set
                Me.favField = value
            End Set
        End Property
        
        Public Property odd() As String
            Get
                Return Me.oddField
            End Get
            Set
                Me.oddField = value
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
        
        Public Property jky() As String
            Get
                Return Me.jkyField
            End Get
            Set
                Me.jkyField = value
            End Set
        End Property
        
        Public Property ar1() As String
            Get
                Return Me.ar1Field
            End Get
            Set
                Me.ar1Field = value
            End Set
        End Property
        
        Public Property aw1() As String
            Get
                Return Me.aw1Field
            End Get
            Set
                Me.aw1Field = value
            End Set
        End Property
        
        Public Property ar2() As String
            Get
                Return Me.ar2Field
            End Get
            Set
                Me.ar2Field = value
            End Set
        End Property
        
        Public Property aw2() As String
            Get
                Return Me.aw2Field
            End Get
            Set
                Me.aw2Field = value
            End Set
        End Property
        
        Public Property ar3() As String
            Get
                Return Me.ar3Field
            End Get
            Set
                Me.ar3Field = value
            End Set
        End Property
        
        Public Property aw3() As String
            Get
                Return Me.aw3Field
            End Get
            Set
                Me.aw3Field = value
            End Set
        End Property
        
        Public Property ar4() As String
            Get
                Return Me.ar4Field
            End Get
            Set
                Me.ar4Field = value
            End Set
        End Property
        
        Public Property aw4() As String
            Get
                Return Me.aw4Field
            End Get
            Set
                Me.aw4Field = value
            End Set
        End Property
        
        Public Property arn() As String
            Get
                Return Me.arnField
            End Get
            Set
                Me.arnField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' EventRunnerinfo is the item type of EventRaceInfo.run and holds lin, an array of
    ''' EventLineinfo. It mixes String, Integer and Single members. The Integer and Single members
    ''' make a read fail on malformed text, and when absent they default to 0, while absent Strings
    ''' stay Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.racefeed.example/")>  _
    Public Class EventRunnerinfo
        
        ''' <summary>
        ''' stl and pst are Integers here, so an empty element or non-numeric text in either fails
        ''' the read of the whole EventInfo document.
        ''' </summary>
        Private stlField As Integer
        
        Private pstField As Integer
        
        Private namField As String
        
        Private tagField As String
        
        Private mlnField As String
        
        Private dlrField As String
        
        Private jkyField As String
        
        ''' <summary>
        ''' wgt and jky are Strings both here and in EventLineinfo, so they copy between a runner
        ''' and its lines without conversion.
        ''' </summary>
        Private wgtField As String
        
        Private alwField As String
        
        Private kenField As String
        
        Private trnField As String
        
        Private tstField As String
        
        Private btmField As String
        
        Private hgdField As String
        
        Private lgdField As String
        
        Private ppsField As String
        
        ''' <summary>
        ''' pp1 to pp3 and gd1 to gd3 are fixed numbered members beside pps and gds. Nothing links
        ''' the single member to the numbered ones or fills one from another.
        ''' </summary>
        Private pp1Field As String
        
        Private pp2Field As String
        
        Private pp3Field As String
        
        Private gdsField As String
        
        Private gd1Field As String
        
        Private gd2Field As String
        
        Private gd3Field As String
        
        Private ctkField As String
        
        ''' <summary>
        ''' The cy group (cyr, cyw, cyp, cys, cye) and the py group (pyr, pyw, pyp, pys, pye) run in
        ''' parallel with ctk and ptk. All of them are text, so any totals in them are neither
        ''' summed nor checked here.
        ''' </summary>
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
        ''' age is a String, so a value such as "3" keeps any surrounding characters and is not
        ''' range-checked.
        ''' </summary>
        Private ageField As String
        
        Private colField As String
        
        Private genField As String
        
        Private wlpField As String
        
        Private sirField As String
        
        Private damField As String
        
        Private dbyField As String
        
        Private ownField As String
        
        Private rcoField As String
        
        Private slkField As String
        
        Private imgField As String
        
        ''' <summary>
        ''' psc, esc, gsc, ssc and fsc are Integers. Each one defaults to 0 independently when its
        ''' element is missing, and no member is computed from the others.
        ''' </summary>
        Private pscField As Integer
        
        Private escField As Integer
        
        Private gscField As Integer
        
        Private sscField As Integer
        
        Private fscField As Integer
        
        ''' <summary>
        ''' idx and edx are Single, parsed with culture-independent XML rules, so "1.5" reads on any
        ''' machine locale but "1,5" fails. A Single keeps about seven significant digits, so longer
        ''' decimals are rounded on reading.
        ''' </summary>
        Private idxField As Single
        
        Private edxField As Single
        
        ''' <summary>
        ''' ist and est are text beside the Single idx and edx. Nothing here keeps a string form
        ''' consistent with the numeric one.
        ''' </summary>
        Private istField As String
        
        Private estField As String
        
        Private pcmField As String
        
        ''' <summary>
        ''' This sfg belongs to the runner. EventRaceInfo has its own sfg, and the two are separate
        ''' values that nothing here reconciles.
        ''' </summary>
        Private sfgField As Integer
        
        ''' <summary>
        ''' bhz, bvt, thz and tvt are plain Integers with no range check, so negative values pass
        ''' through unchanged.
        ''' </summary>
        Private bhzField As Integer
        
        Private bvtField As Integer
        
        Private thzField As Integer
        
        Private tvtField As Integer
        
        ''' <summary>
        ''' nln is not tied to lin.Length, so consumers should bound loops by the array and check it
        ''' for Nothing first.
        ''' </summary>
        Private nlnField As Integer
        
        ''' <summary>
        ''' Items are written as EventLineinfo elements inside a lin wrapper. This is the deepest
        ''' level of the EventInfo tree.
        ''' </summary>
        Private linField() As EventLineinfo
        
        Public Property stl() As Integer
            Get
                Return Me.stlField
            End Get
            Set
                Me.stlField = value
            End Set
        End Property
        
        Public Property pst() As Integer
            Get
                Return Me.pstField
            End Get
            Set
                Me.pstField = value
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
        
        Public Property tag() As String
            Get
                Return Me.tagField
            End Get
            Set
                Me.tagField = value
            End Set
        End Property
        
        Public Property mln() As String
            Get
                Return Me.mlnField
            End Get
            Set
                Me.mlnField = value
            End Set
        End Property
        
        Public Property dlr() As String
            Get
                Return Me.dlrField
            End Get
            Set
                Me.dlrField = value
            End Set
        End Property
        
        Public Property jky() As String
            Get
                Return Me.jkyField
            End Get
            Set
                Me.jkyField = value
            End Set
        End Property
        
        Public Property wgt() As String
            Get
                Return Me.wgtField
            End Get
            Set
                Me.wgtField = value
            End Set
        End Property
        
        Public Property alw() As String
            Get
                Return Me.alwField
            End Get
            Set
                Me.alwField = value
            End Set
        End Property
        
        Public Property ken() As String
            Get
                Return Me.kenField
            End Get
            Set
                Me.kenField = value
            End Set
        End Property
        
        Public Property trn() As String
            Get
                Return Me.trnField
            End Get
            Set
                Me.trnField = value
            End Set
        End Property
        
        Public Property tst() As String
            Get
                Return Me.tstField
            End Get
            Set
                Me.tstField = value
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
        
        Public Property hgd() As String
            Get
                Return Me.hgdField
            End Get
            Set
                Me.hgdField = value
            End Set
        End Property
        
        Public Property lgd() As String
            Get
                Return Me.lgdField
            End Get
            Set
                Me.lgdField = value
            End Set
        End Property
        
        Public Property pps() As String
            Get
                Return Me.ppsField
            End Get
            Set
                Me.ppsField = value
            End Set
        End Property
        
        Public Property pp1() As String
            Get
                Return Me.pp1Field
            End Get
            Set
                Me.pp1Field = value
            End Set
        End Property
        
        Public Property pp2() As String
            Get
                Return Me.pp2Field
            End Get
            Set
                Me.pp2Field = value
            End Set
        End Property
        
        Public Property pp3() As String
            Get
                Return Me.pp3Field
            End Get
            Set
                Me.pp3Field = value
            End Set
        End Property
        
        Public Property gds() As String
            Get
                Return Me.gdsField
            End Get
            Set
                Me.gdsField = value
            End Set
        End Property
        
        Public Property gd1() As String
            Get
                Return Me.gd1Field
            End Get
            Set
                Me.gd1Field = value
            End Set
        End Property
        
        Public Property gd2() As String
            Get
                Return Me.gd2Field
            End Get
            Set
                Me.gd2Field = value
            End Set
        End Property
        
        Public Property gd3() As String
            Get
                Return Me.gd3Field
            End Get
            Set
                Me.gd3Field = value
            End Set
        End Property
        
        Public Property ctk() As String
            Get
                Return Me.ctkField
            End Get
            Set
                Me.ctkField = value
            End Set
        End Property
        
        Public Property cyr() As String
            Get
                Return Me.cyrField
            End Get
            Set
                Me.cyrField = value
            End Set
        End Property
        
        Public Property cyw() As String
            Get
                Return Me.cywField
            End Get
            Set
                Me.cywField = value
            End Set
        End Property
        
        Public Property cyp() As String
            Get
                Return Me.cypField
            End Get
            Set
                Me.cypField = value
            End Set
        End Property
        
        Public Property cys() As String
            Get
                Return Me.cysField
            End Get
            Set
                Me.cysField = value
            End Set
        End Property
        
        Public Property cye() As String
            Get
                Return Me.cyeField
            End Get
            Set
                Me.cyeField = value
            End Set
        End Property
        
        Public Property ptk() As String
            Get
                Return Me.ptkField
            End Get
            Set
                Me.ptkField = value
            End Set
        End Property
        
        Public Property pyr() As String
            Get
                Return Me.pyrField
            End Get
            Set
                Me.pyrField = value
            End Set
        End Property
        
        Public Property pyw() As String
            Get
                Return Me.pywField
            End Get
            Set
                Me.pywField = value
            End Set
        End Property
        
        Public Property pyp() As String
            Get
                Return Me.pypField
            End Get
            Set
                Me.pypField = value
            End Set
        End Property
        
        Public Property pys() As String
            Get
                Return Me.pysField
            End Get
            Set
                Me.pysField = value
            End Set
        End Property
        
        Public Property pye() As String
            Get
                Return Me.pyeField
            End Get
            Set
                Me.pyeField = value
            End Set
        End Property
        
        Public Property age() As String
            Get
                Return Me.ageField
            End Get
            Set
                Me.ageField = value
            End Set
        End Property
        
        Public Property col() As String
            Get
                Return Me.colField
            End Get
            Set
                Me.colField = value
            End Set
        End Property
        
        Public Property gen() As String
            Get
                Return Me.genField
            End Get
            Set
                Me.genField = value
            End Set
        End Property
        
        Public Property wlp() As String
            Get
                Return Me.wlpField
            End Get
            Set
                Me.wlpField = value
            End Set
        End Property
        
        Public Property sir() As String
            Get
                Return Me.sirField
            End Get
            Set
                Me.sirField = value
            End Set
        End Property
        
        Public Property dam() As String
            Get
                Return Me.damField
            End Get
            Set
                Me.damField = value
            End Set
        End Property
        
        Public Property dby() As String
            Get
                Return Me.dbyField
            End Get
            Set
                Me.dbyField = value
            End Set
        End Property
        
        Public Property own() As String
            Get
                Return Me.ownField
            End Get
            Set
                Me.ownField = value
            End Set
        End Property
        
        Public Property rco() As String
            Get
                Return Me.rcoField
            End Get
            Set
                Me.rcoField = value
            End Set
        End Property
        
        Public Property slk() As String
            Get
                Return Me.slkField
            End Get
            Set
                Me.slkField = value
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
        
        Public Property psc() As Integer
            Get
                Return Me.pscField
            End Get
            Set
                Me.pscField = value
            End Set
        End Property
        
        Public Property esc() As Integer
            Get
                Return Me.escField
            End Get
            Set
                Me.escField = value
            End Set
        End Property
        
        Public Property gsc() As Integer
            Get
                Return Me.gscField
            End Get
            Set
                Me.gscField = value
            End Set
        End Property
        
        Public Property ssc() As Integer
            Get
                Return Me.sscField
            End Get
            Set
                Me.sscField = value
            End Set
        End Property
        
        Public Property fsc() As Integer
            Get
                Return Me.fscField
            End Get
            Set
                Me.fscField = value
            End Set
        End Property
        
        Public Property idx() As Single
            Get
                Return Me.idxField
            End Get
            Set
                Me.idxField = value
            End Set
        End Property
        
        Public Property edx() As Single
            Get
                Return Me.edxField
            End Get
            Set
                Me.edxField = value
            End Set
        End Property
        
        Public Property ist() As String
            Get
                Return Me.istField
            End Get
            Set
                Me.istField = value
            End Set
        End Property
        
        Public Property est() As String
            Get
                Return Me.estField
            End Get
            Set
                Me.estField = value
            End Set
        End Property
        
        Public Property pcm() As String
            Get
                Return Me.pcmField
            End Get
            Set
                Me.pcmField = value
            End Set
        End Property
        
        Public Property sfg() As Integer
            Get
                Return Me.sfgField
            End Get
            Set
                Me.sfgField = value
            End Set
        End Property
        
        Public Property bhz() As Integer
            Get
                Return Me.bhzField
            End Get
            Set
                Me.bhzField = value
            End Set
        End Property
        
        Public Property bvt() As Integer
            Get
                Return Me.bvtField
            End Get
            Set
                Me.bvtField = value
            End Set
        End Property
        
        Public Property thz() As Integer
            Get
                Return Me.thzField
            End Get
            Set
                Me.thzField = value
            End Set
        End Property
        
        Public Property tvt() As Integer
            Get
                Return Me.tvtField
            End Get
            Set
                Me.tvtField = value
            End Set
        End Property
        
        Public Property nln() As Integer
            Get
                Return Me.nlnField
            End Get
            Set
                Me.nlnField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter exposes the stored array, so replacing an item through it changes this
        ''' runner's lines directly.
        ''' </summary>
        Public Property lin() As EventLineinfo()
            Get
                Return Me.linField
            End Get
            Set
                Me.linField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' EventRaceInfo is the item type of EventInfo.rac and holds run, an array of EventRunnerinfo.
    ''' Its Integer members fail the read on malformed text and default to 0 when absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.racefeed.example/")>  _
    Public Class EventRaceInfo
        
        ''' <summary>
        ''' rac is an Integer here but a String in the EventLineinfo items further down the tree, so
        ''' matching across levels needs parsing.
        ''' </summary>
        Private racField As Integer
        
        ''' <summary>
        ''' ptm and prs are text. BannerTrk also has a String ptm, so values copy across without
        ''' conversion.
        ''' </summary>
        Private ptmField As String
        
        Private prsField As String
        
        Private grdField As String
        
        Private dstField As String
        
        Private mxrField As Integer
        
        ''' <summary>
        ''' znh, zna, znb and znf are four independent Strings, and none is derived from another.
        ''' </summary>
        Private znhField As String
        
        Private znaField As String
        
        Private znbField As String
        
        Private znfField As String
        
        ''' <summary>
        ''' se1 to se4 are numbered members, not an array, so their count is fixed by the class and
        ''' changing it changes the XML contract.
        ''' </summary>
        Private se1Field As String
        
        Private se2Field As String
        
        Private se3Field As String
        
        Private se4Field As String
        
        ''' <summary>
        ''' rdg, rtm and rdt, like sdg, stm and sdt, are unparsed text. Any date or time arithmetic
        ''' on them belongs to the caller.
        ''' </summary>
        Private rdgField As String
        
        Private rtmField As String
        
        Private rdtField As String
        
        Private sdgField As String
        
        Private stmField As String
        
        Private sdtField As String
        
        ''' <summary>
        ''' sfg and cyc are Integers that default to 0 when absent, which cannot be told apart from
        ''' a 0 that was actually sent.
        ''' </summary>
        Private sfgField As Integer
        
        Private cycField As Integer
        
        ''' <summary>
        ''' sf1 to sf4 are separate Integers with no range check, and none is computed from sfg.
        ''' </summary>
        Private sf1Field As Integer
        
        Private sf2Field As Integer
        
        Private sf3Field As Integer
        
        Private sf4Field As Integer
        
        ''' <summary>
        ''' fcd and wcd are free text, and nothing here checks them against a list of allowed
        ''' values.
        ''' </summary>
        Private fcdField As String
        
        Private wcdField As String
        
        ''' <summary>
        ''' Items are written as EventRunnerinfo elements inside a run wrapper. A derived runner
        ''' class placed here fails serialization unless the serializer is told about it.
        ''' </summary>
        Private runField() As EventRunnerinfo
        
        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property
        
        Public Property ptm() As String
            Get
                Return Me.ptmField
            End Get
            Set
                Me.ptmField = value
            End Set
        End Property
        
        Public Property prs() As String
            Get
                Return Me.prsField
            End Get
            Set
                Me.prsField = value
            End Set
        End Property
        
        Public Property grd() As String
            Get
                Return Me.grdField
            End Get
            Set
                Me.grdField = value
            End Set
        End Property
        
        Public Property dst() As String
            Get
                Return Me.dstField
            End Get
            Set
                Me.dstField = value
            End Set
        End Property
        
        Public Property mxr() As Integer
            Get
                Return Me.mxrField
            End Get
            Set
                Me.mxrField = value
            End Set
        End Property
        
        Public Property znh() As String
            Get
                Return Me.znhField
            End Get
            Set
                Me.znhField = value
            End Set
        End Property
        
        Public Property zna() As String
            Get
                Return Me.znaField
            End Get
            Set
                Me.znaField = value
            End Set
        End Property
        
        Public Property znb() As String
            Get
                Return Me.znbField
            End Get
            Set
                Me.znbField = value
            End Set
        End Property
        
        Public Property znf() As String
            Get
                Return Me.znfField
            End Get
            Set
                Me.znfField = value
            End Set
        End Property
        
        Public Property se1() As String
            Get
                Return Me.se1Field
            End Get
            Set
                Me.se1Field = value
            End Set
        End Property
        
        Public Property se2() As String
            Get
                Return Me.se2Field
            End Get
            Set
                Me.se2Field = value
            End Set
        End Property
        
        Public Property se3() As String
            Get
                Return Me.se3Field
            End Get
            Set
                Me.se3Field = value
            End Set
        End Property
        
        Public Property se4() As String
            Get
                Return Me.se4Field
            End Get
            Set
                Me.se4Field = value
            End Set
        End Property
        
        Public Property rdg() As String
            Get
                Return Me.rdgField
            End Get
            Set
                Me.rdgField = value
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
        
        Public Property rdt() As String
            Get
                Return Me.rdtField
            End Get
            Set
                Me.rdtField = value
            End Set
        End Property
        
        Public Property sdg() As String
            Get
                Return Me.sdgField
            End Get
            Set
                Me.sdgField = value
            End Set
        End Property
        
        Public Property stm() As String
            Get
                Return Me.stmField
            End Get
            Set
                Me.stmField = value
            End Set
        End Property
        
        Public Property sdt() As String
            Get
                Return Me.sdtField
            End Get
            Set
                Me.sdtField = value
            End Set
        End Property
        
        Public Property sfg() As Integer
            Get
                Return Me.sfgField
            End Get
            Set
                Me.sfgField = value
            End Set
        End Property
        
        Public Property cyc() As Integer
            Get
                Return Me.cycField
            End Get
            Set
                Me.cycField = value
            End Set
        End Property
        
        Public Property sf1() As Integer
            Get
                Return Me.sf1Field
            End Get
            Set
                Me.sf1Field = value
            End Set
        End Property
        
        Public Property sf2() As Integer
            Get
                Return Me.sf2Field
            End Get
            Set
                Me.sf2Field = value
            End Set
        End Property
        
        Public Property sf3() As Integer
            Get
                Return Me.sf3Field
            End Get
            Set
                Me.sf3Field = value
            End Set
        End Property
        
        Public Property sf4() As Integer
            Get
                Return Me.sf4Field
            End Get
            Set
                Me.sf4Field = value
            End Set
        End Property
        
        Public Property fcd() As String
            Get
                Return Me.fcdField
            End Get
            Set
                Me.fcdField = value
            End Set
        End Property
        
        Public Property wcd() As String
            Get
                Return Me.wcdField
            End Get
            Set
                Me.wcdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because the array is shared by reference, filtering runners by assigning a new array
        ''' leaves the old array untouched, while editing the returned array in place changes this
        ''' race.
        ''' </summary>
        Public Property run() As EventRunnerinfo()
            Get
                Return Me.runField
            End Get
            Set
                Me.runField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' EventInfo is a top-level class whose rac array holds EventRaceInfo items, which hold
    ''' runners, which hold lines. One read fills the whole tree, and a single malformed Integer or
    ''' Single at any depth fails the entire document.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.racefeed.example/")>  _
    Public Class EventInfo
        
        Private exmField As String
        
        Private tidField As String
        
        Private tcdField As String
        
        Private trkField As String
        
        Private natField As String
        
        Private datField As String
        
        Private sigField As String
        
        Private sptField As String
        
        ''' <summary>
        ''' nrs, rcs and rce are Integers set apart from rac. Nothing here ties any of them to
        ''' rac.Length or to the rac values of the items.
        ''' </summary>
        Private nrsField As Integer
        
        Private rcsField As Integer
        
        Private rceField As Integer
        
        ''' <summary>
        ''' A Nothing rac leaves its wrapper out of the XML, and an empty array writes an empty
        ''' wrapper. Code reading rac must allow for both.
        ''' </summary>
        Private racField() As EventRaceInfo
        
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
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
        
        Public Property trk() As String
            Get
                Return Me.trkField
            End Get
            Set
                Me.trkField = value
            End Set
        End Property
        
        Public Property nat() As String
            Get
                Return Me.natField
            End Get
            Set
                Me.natField = value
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
        
        Public Property nrs() As Integer
            Get
                Return Me.nrsField
            End Get
            Set
                Me.nrsField = value
            End Set
        End Property
        
        Public Property rcs() As Integer
            Get
                Return Me.rcsField
            End Get
            Set
                Me.rcsField = value
            End Set
        End Property
        
        Public Property rce() As Integer
            Get
                Return Me.rceField
            End Get
            Set
                Me.rceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter keeps the caller's array as is, so the same array shared by two EventInfo
        ''' objects is changed through either one.
        ''' </summary>
        Public Property rac() As EventRaceInfo()
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' BannerInfo is the item type of BannerTrk.run, and every member is a String. Unlike the
    ''' runner classes, no value here can fail a read, and pst arrives as unparsed text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.racefeed.example/")>  _
    Public Class BannerInfo
        
        ''' <summary>
        ''' pst is text here but an Integer in runInfo, EntriesRunnerinfo and EventRunnerinfo, so
        ''' copying from this class into those needs parsing that can fail.
        ''' </summary>
        Private pstField As String
        
        Private namField As String
        
        Private jkyField As String
        
        ''' <summary>
        ''' slk, jky and odd are Strings, matching the members of the same name in EventRunnerinfo
        ''' or EventLineinfo, so they copy across without conversion.
        ''' </summary>
        Private slkField As String
        
        Private oddField As String
        
        Public Property pst() As String
            Get
                Return Me.pstField
            End Get
            Set
                Me.pstField = value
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
        
        Public Property jky() As String
            Get
                Return Me.jkyField
            End Get
            Set
                Me.jkyField = value
            End Set
        End Property
        
        Public Property slk() As String
            Get
                Return Me.slkField
            End Get
            Set
                Me.slkField = value
            End Set
        End Property
        
        Public Property odd() As String
            Get
                Return Me.oddField
            End Get
            Set
                Me.oddField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' BannerTrk is the item type of Banner.trk and holds run, an array of BannerInfo. Its Integer
    ''' members default to 0 when absent, and its Strings stay Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.racefeed.example/")>  _
    Public Class BannerTrk
        
        Private tidField As String
        
        Private trkField As String
        
        Private natField As String
        
        ''' <summary>
        ''' crc, mtp and ptm are unparsed text, so any numeric or time meaning is left to the
        ''' caller.
        ''' </summary>
        Private crcField As String
        
        Private mtpField As String
        
        Private ptmField As String
        
        ''' <summary>
        ''' nrs and nrn are set independently of run, and nothing here ties either one to
        ''' run.Length.
        ''' </summary>
        Private nrsField As Integer
        
        Private nrnField As Integer
        
        ''' <summary>
        ''' Items are written as BannerInfo elements inside a run wrapper, so this array cannot hold
        ''' runInfo or EventRunnerinfo objects.
        ''' </summary>
        Private runField() As BannerInfo
        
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
        
        Public Property nat() As String
            Get
                Return Me.natField
            End Get
            Set
                Me.natField = value
            End Set
        End Property
        
        Public Property crc() As String
            Get
                Return Me.crcField
            End Get
            Set
                Me.crcField = value
            End Set
        End Property
        
        Public Property mtp() As String
            Get
                Return Me.mtpField
            End Get
            Set
                Me.mtpField = value
            End Set
        End Property
        
        Public Property ptm() As String
            Get
                Return Me.ptmField
            End Get
            Set
                Me.ptmField = value
            End Set
        End Property
        
        Public Property nrs() As Integer
            Get
                Return Me.nrsField
            End Get
            Set
                Me.nrsField = value
            End Set
        End Property
        
        Public Property nrn() As Integer
            Get
                Return Me.nrnField
            End Get
            Set
                Me.nrnField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The live array is returned, so in-place edits by a caller change this BannerTrk.
        ''' </summary>
        Public Property run() As BannerInfo()
            Get
                Return Me.runField
            End Get
            Set
                Me.runField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Banner is a top-level class. Its trk member is an array of BannerTrk, not the String that
    ''' trk is elsewhere, and it sits beside the integer nts and the Strings exm and dat.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.racefeed.example/")>  _
    Public Class Banner
        
        Private exmField As String
        
        Private datField As String
        
        ''' <summary>
        ''' nts defaults to 0 when absent and is not tied to trk.Length.
        ''' </summary>
        Private ntsField As Integer
        
        ''' <summary>
        ''' Items are written as BannerTrk elements inside a trk wrapper. A Nothing array leaves the
        ''' wrapper out, and an empty one writes it with no children.
        ''' </summary>
        Private trkField() As BannerTrk
        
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
        
        Public Property nts() As Integer
            Get
                Return Me.ntsField
            End Get
            Set
                Me.ntsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter stores the caller's array reference, so the caller and this Banner share one
        ''' array after assignment.
        ''' </summary>
        Public Property trk() As BannerTrk()
            Get
                Return Me.trkField
            End Get
            Set
                Me.trkField = value
            End Set
        End Property
    End Class
    
End Namespace
