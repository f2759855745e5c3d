Namespace DrareNexLiveServer
    
    ''' <summary>
    ''' The wrapper settings put every body member inside one JobSyncInsert element, in the same
    ''' namespace the members use, so the service reads one parent element holding the ordered
    ''' children. Changing WrapperName, WrapperNamespace or IsWrapped changes that outer element,
    ''' and a reader keyed to the old name or namespace would no longer find the members inside it.
    ''' DebuggerStepThrough makes the debugger step over this class's constructors instead of into
    ''' them. EditorBrowsable Advanced can hide the type from some IntelliSense lists, although it
    ''' stays public and fully usable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="JobSyncInsert", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class JobSyncInsertRequest
        
        ''' <summary>
        ''' Order fixes where each element sits inside the wrapper. The members use every number
        ''' from 0 to 202 once, with no gaps or repeats. Reordering them changes the sequence the
        ''' service receives, and a new member needs its own number. No element name is given, so
        ''' the field name becomes the XML element name, and renaming a field renames what goes on
        ''' the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public MoverIDOrigin As Global.System.Nullable(Of Integer)
        
        ''' <summary>
        ''' IsNullable True means a Nothing JobIDOrigin is still written, as an element marked
        ''' xsi:nil, so this element appears in every request whether or not it holds a value. A
        ''' value such as 42 goes out as the text 42.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public JobIDOrigin As Global.System.Nullable(Of Integer)
        
        ''' <summary>
        ''' The four stages (Origin, Consolidation, Transit and Destination) each have a MoverID and
        ''' JobID pair. Every member of a pair is nullable on its own, and nothing here requires a
        ''' JobID to come with its MoverID.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public MoverIDConsolidation As Global.System.Nullable(Of Integer)
        
        ''' <summary>
        ''' An Integer caps the key at 2147483647. A larger key held in a Long overflows in the
        ''' caller's conversion before it can reach this field, so such a key can never be carried
        ''' by this member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public JobIDConsolidation As Global.System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Zero is a real value here and is sent as 0, not as nil, because only Nothing produces
        ''' the nil element. A caller that uses 0 to mean no mover sends a number the receiver
        ''' cannot tell apart from a key of 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public MoverIDTransit As Global.System.Nullable(Of Integer)
        
        ''' <summary>
        ''' JobIDTransit sits at Order 5, right after its MoverIDTransit partner. Swapping the two
        ''' Order numbers would swap their positions in the body with no compile error and no
        ''' warning.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public JobIDTransit As Global.System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Order 6 opens the last stage pair. HasValue False on the Nullable is what triggers the
        ''' nil element, and reading Value on such an instance throws InvalidOperationException, so
        ''' code that reads these members back should test HasValue first.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public MoverIDDestination As Global.System.Nullable(Of Integer)
        
        ''' <summary>
        ''' This member closes the stage pairs at Order 7, and JobTypeID follows at once. A stage
        ''' field inserted here would need every later Order number shifted by one to keep the
        ''' sequence unbroken.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public JobIDDestination As Global.System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Only the Integer itself is sent. No lookup or range check runs here, so a negative or
        ''' unknown type number goes out as written: -1 becomes the text -1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public JobTypeID As Global.System.Nullable(Of Integer)
        
        ''' <summary>
        ''' JobRefID is a String despite its ID suffix, unlike the Integer IDs around it, so its
        ''' value is sent as unparsed text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public JobRefID As String
        
        ''' <summary>
        ''' Like the other nullable keys, a Nothing ClientID becomes a nil element. The contact text
        ''' fields that follow are independent of it, so a ClientID with blank names, or names with
        ''' no ClientID, are both sent exactly as set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ClientID As Global.System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Date values carry a time of day as well as the date. XmlSerializer writes the DateTime
        ''' Kind into the text: a Utc value ends in Z, a Local value carries the machine's offset,
        ''' and an Unspecified value has no offset at all. The same clock reading can therefore
        ''' arrive as different instants, depending on how the value was built.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public EntryDate As Global.System.Nullable(Of Date)
        
        ''' <summary>
        ''' Strings carry no IsNullable setting, so with XmlSerializer a Nothing string omits the
        ''' element entirely, while an empty string writes an empty element. The receiver therefore
        ''' sees absent text and blank text as two different shapes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12)>  _
        Public SpecialInstructions As String
        
        ''' <summary>
        ''' Text is written with XML escaping, so characters such as less-than and ampersand in the
        ''' equipment text are encoded and cannot break the message structure. No length limit is
        ''' applied on this side.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=13)>  _
        Public Equipment As String
        
        ''' <summary>
        ''' JobCube is a String, while the volume members further down are Decimal. A value like
        ''' "12.5" is neither parsed nor checked against them here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=14)>  _
        Public JobCube As String
        
        ''' <summary>
        ''' Orders 15 to 34 form one contact block. The D-prefixed members at Orders 35 to 54 repeat
        ''' it member for member, in the same sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=15)>  _
        Public CompanyName As String
        
        ''' <summary>
        ''' Title belongs to the first contact block at Order 16. Its twin in the second block is
        ''' DTitle at Order 36, exactly twenty positions later, and the same offset of 20 holds for
        ''' every member of the two blocks.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=16)>  _
        Public Title As String
        
        ''' <summary>
        ''' The element name is Firstname with a lower-case n, spelled exactly as the field. XML
        ''' names are case-sensitive, so changing the field to FirstName would send a differently
        ''' named element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=17)>  _
        Public Firstname As String
        
        ''' <summary>
        ''' First and last names are separate members with no combined full-name field, so a caller
        ''' holding one string must split it before filling Firstname and Surname.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=18)>  _
        Public Surname As String
        
        ''' <summary>
        ''' Position is a String, so whatever text the caller supplies is sent as it stands; it is
        ''' not an index, and nothing checks or converts it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=19)>  _
        Public Position As String
        
        ''' <summary>
        ''' Four address lines are fixed at Orders 20 to 23. An address with more lines has nowhere
        ''' further to go, and lines left as Nothing are omitted, not sent empty.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=20)>  _
        Public Address1 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=21)>  _
        Public Address2 As String
        
        ''' <summary>
        ''' Address lines are positional text only. Nothing here checks that Address3 is filled only
        ''' when Address2 is, so a gap in the middle of the address is sent as a gap.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=22)>  _
        Public Address3 As String
        
        ''' <summary>
        ''' Address4 ends the line block at Order 23. Postcode follows as its own member, so a
        ''' postcode typed into an address line is not moved into Postcode.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=23)>  _
        Public Address4 As String
        
        ''' <summary>
        ''' Postcode is text, so leading zeros and letters survive; 0800 stays 0800 where an Integer
        ''' would give 800. It is not checked against CountryID or against the address lines.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=24)>  _
        Public Postcode As String
        
        ''' <summary>
        ''' CountryID is an Integer key, while Zone beside it is free text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=25),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CountryID As Global.System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Zone at Order 26 is mirrored by DZone at Order 46 (26 + 20). The two are filled
        ''' separately and never copied from one another.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=26)>  _
        Public Zone As String
        
        ''' <summary>
        ''' Telephone, Mobile and Fax are text, not numbers, so a leading plus sign or zero and any
        ''' spaces or dashes are kept exactly as typed.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=27)>  _
        Public Telephone As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=28)>  _
        Public Mobile As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=29)>  _
        Public Fax As String
        
        ''' <summary>
        ''' Email is not format-checked here. A value without an at sign, or with stray spaces, is
        ''' sent unchanged for the receiver to judge.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=30)>  _
        Public Email As String
        
        ''' <summary>
        ''' DirectionNotes, BuildingType, Access and Parking close the block at Orders 31 to 34. All
        ''' four are free text with no enumerated values enforced on this side.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=31)>  _
        Public DirectionNotes As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=32)>  _
        Public BuildingType As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=33)>  _
        Public Access As String
        
        ''' <summary>
        ''' Parking at Order 34 is the last member of the first contact block, and DCompanyName at
        ''' 35 follows at once. Any member added to one block needs a matching member in the other
        ''' to keep the two blocks aligned member for member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=34)>  _
        Public Parking As String
        
        ''' <summary>
        ''' The D block starts here. Each D member is independent of its unprefixed twin, so filling
        ''' CompanyName never fills DCompanyName, and a caller that wants both to match must set
        ''' both.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=35)>  _
        Public DCompanyName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=36)>  _
        Public DTitle As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=37)>  _
        Public DFirstname As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=38)>  _
        Public DSurname As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=39)>  _
        Public DPosition As String
        
        ''' <summary>
        ''' DAddress1 is at Order 40, which is Address1's 20 plus the block offset of 20. The same
        ''' sum locates any other D member, for example DPostcode at 24 + 20 = 44.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=40)>  _
        Public DAddress1 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=41)>  _
        Public DAddress2 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=42)>  _
        Public DAddress3 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=43)>  _
        Public DAddress4 As String
        
        ''' <summary>
        ''' DPostcode is text like Postcode, so a postcode such as 0800 keeps its leading zero, and
        ''' no check runs against DCountryID.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=44)>  _
        Public DPostcode As String
        
        ''' <summary>
        ''' DCountryID is an Integer key, mirroring CountryID in the first block.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=45),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DCountryID As Global.System.Nullable(Of Integer)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=46)>  _
        Public DZone As String
        
        ''' <summary>
        ''' As with Telephone, the D contact numbers stay text so that any formatting survives, and
        ''' Nothing omits the element while an empty string sends it blank.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=47)>  _
        Public DTelephone As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=48)>  _
        Public DMobile As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=49)>  _
        Public DFax As String
        
        ''' <summary>
        ''' DEmail is as unchecked as Email. A missing D contact leaves every D string as Nothing,
        ''' so those elements simply do not appear in the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=50)>  _
        Public DEmail As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=51)>  _
        Public DDirectionNotes As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=52)>  _
        Public DBuildingType As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=53)>  _
        Public DAccess As String
        
        ''' <summary>
        ''' DParking ends the D block at Order 54. Terms at 55 belongs to neither contact block.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=54)>  _
        Public DParking As String
        
        ''' <summary>
        ''' Terms stands alone between the two contact blocks and the four party blocks. It is the
        ''' one member at Order 55, with no repeated twin elsewhere in the request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=55)>  _
        Public Terms As String
        
        ''' <summary>
        ''' Orders 56 to 107 hold four parties with one shape of 13 members each. The order is:
        ''' Integer ID, name, contact, four address lines, postcode, Integer country ID, text
        ''' LocationID, telephone, fax and email. The blocks start at 56 for the agent, 69 for the
        ''' line, 82 for Con and 95 for Dest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=56),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ShippingAgentID As Global.System.Nullable(Of Integer)
        
        ''' <summary>
        ''' The agent's name is text held beside its Integer ShippingAgentID. Nothing links or
        ''' checks the two, so a name can go out with a Nothing ID, or an ID with no name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=57)>  _
        Public ShippingAgent As String
        
        ''' <summary>
        ''' This is offset 2 in the 13-member party shape. Its counterparts are ShippingLineContact
        ''' at 71, ShippingConContact at 84 and ShippingContactDest at 97, each found as the block
        ''' start plus 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=58)>  _
        Public ShippingContact As String
        
        ''' <summary>
        ''' Offset 3 of the party shape begins the four address lines, which run here at Orders 59
        ''' to 62 and hold text only.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=59)>  _
        Public ShippingAddress1 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=60)>  _
        Public ShippingAddress2 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=61)>  _
        Public ShippingAddress3 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=62)>  _
        Public ShippingAddress4 As String
        
        ''' <summary>
        ''' The postcode sits at offset 7 in every party block: 63 here, 76 for the line, 89 for Con
        ''' and 102 for Dest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=63)>  _
        Public ShippingPostcode As String
        
        ''' <summary>
        ''' Offset 8 of each party block holds the nullable Integer country key: 64 here, 77 for the
        ''' line, 90 for Con and 103 for Dest. Each is written as nil when Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=64),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ShippingCountryID As Global.System.Nullable(Of Integer)
        
        ''' <summary>
        ''' LocationID is a String in every party block, unlike the Integer ID and country ID in the
        ''' same block. Its text goes out unparsed, with any leading zeros or letters kept.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=65)>  _
        Public ShippingLocationID As String
        
        ''' <summary>
        ''' Telephone is at offset 10 in every party block: 66 here, 79 for the line, 92 for Con and
        ''' 105 for Dest. All are text, so number formatting is kept.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=66)>  _
        Public ShippingTelephone As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=67)>  _
        Public ShippingFax As String
        
        ''' <summary>
        ''' ShippingEmail at 68 is the agent block's last member. ShippingLineID at 69 starts the
        ''' next block, since 56 + 13 = 69.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=68)>  _
        Public ShippingEmail As String
        
        ''' <summary>
        ''' The second party block runs from 69 to 81. Its key is a nullable Integer like the
        ''' agent's, so Nothing is sent as nil and 0 is sent as the number 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=69),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ShippingLineID As Global.System.Nullable(Of Integer)
        
        ''' <summary>
        ''' ShippingLine is the name member at offset 1 of this block. It is text, while the block's
        ''' key is ShippingLineID, and nothing checks that the two describe the same party.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=70)>  _
        Public ShippingLine As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=71)>  _
        Public ShippingLineContact As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=72)>  _
        Public ShippingLineAddress1 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=73)>  _
        Public ShippingLineAddress2 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=74)>  _
        Public ShippingLineAddress3 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=75)>  _
        Public ShippingLineAddress4 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=76)>  _
        Public ShippingLinePostcode As String
        
        ''' <summary>
        ''' The country key of the line block is a separate value from ShippingCountryID at 64.
        ''' Parties in different countries are carried without any comparison between them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=77),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ShippingLineCountryID As Global.System.Nullable(Of Integer)
        
        ''' <summary>
        ''' The line block's LocationID sits at offset 9, Order 78 (69 + 9). It is text, like the
        ''' LocationID of every other party block.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=78)>  _
        Public ShippingLineLocationID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=79)>  _
        Public ShippingLineTelephone As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=80)>  _
        Public ShippingLineFax As String
        
        ''' <summary>
        ''' ShippingLineEmail at 81 ends the line block, since 69 + 12 = 81.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=81)>  _
        Public ShippingLineEmail As String
        
        ''' <summary>
        ''' The third party block starts at 82, which is 69 + 13, and runs to 94. Its ID is nullable
        ''' like the other party keys.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=82),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ShippingConID As Global.System.Nullable(Of Integer)
        
        ''' <summary>
        ''' ShippingCon holds the name at offset 1, beside its ShippingConID key, and nothing ties
        ''' the name to the key.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=83)>  _
        Public ShippingCon As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=84)>  _
        Public ShippingConContact As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=85)>  _
        Public ShippingConAddress1 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=86)>  _
        Public ShippingConAddress2 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=87)>  _
        Public ShippingConAddress3 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=88)>  _
        Public ShippingConAddress4 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=89)>  _
        Public ShippingConPostcode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=90),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ShippingConCountryID As Global.System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Because this is text, a location such as 0042 stays 0042, while an Integer member would
        ''' have sent 42.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=91)>  _
        Public ShippingConLocationID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=92)>  _
        Public ShippingConTelephone As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=93)>  _
        Public ShippingConFax As String
        
        ''' <summary>
        ''' ShippingConEmail at 94 is the Con block's last member. The Dest block opens at 95, which
        ''' is 82 + 13.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=94)>  _
        Public ShippingConEmail As String
        
        ''' <summary>
        ''' The Dest block places its suffix inconsistently: ShippingContactDest,
        ''' ShippingDestAddress1 and ShippingTelephoneDest. The field names are the element names,
        ''' so these spellings must stay exactly as they are.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=95),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ShippingAgentDestID As Global.System.Nullable(Of Integer)
        
        ''' <summary>
        ''' ShippingAgentDest is the name member of the fourth block at Order 96, text beside the
        ''' nullable ShippingAgentDestID key.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=96)>  _
        Public ShippingAgentDest As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=97)>  _
        Public ShippingContactDest As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=98)>  _
        Public ShippingDestAddress1 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=99)>  _
        Public ShippingDestAddress2 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=100)>  _
        Public ShippingDestAddress3 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=101)>  _
        Public ShippingDestAddress4 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=102)>  _
        Public ShippingDestPostcode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=103),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ShippingDestCountryID As Global.System.Nullable(Of Integer)
        
        ''' <summary>
        ''' This is offset 9 of the Dest block, Order 104, which is 95 + 9. It keeps text form like
        ''' every other LocationID.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=104)>  _
        Public ShippingDestLocationID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=105)>  _
        Public ShippingTelephoneDest As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=106)>  _
        Public ShippingFaxDest As String
        
        ''' <summary>
        ''' ShippingEmailDest at 107 (95 + 12) is the last party member. ShippingType follows at
        ''' 108, outside any block.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=107)>  _
        Public ShippingEmailDest As String
        
        ''' <summary>
        ''' ShippingType is free text, and no value list is enforced here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=108)>  _
        Public ShippingType As String
        
        ''' <summary>
        ''' VesselNo and Vessel are separate text members. Nothing derives the name from the number
        ''' or checks that they refer to the same ship.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=109)>  _
        Public VesselNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=110)>  _
        Public Vessel As String
        
        ''' <summary>
        ''' Voyage numbers are text, so codes with letters, slashes or leading zeros pass unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=111)>  _
        Public VesselVoyageNo As String
        
        ''' <summary>
        ''' BookingRef is free text and is not compared with any of the bill numbers further down.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=112)>  _
        Public BookingRef As String
        
        ''' <summary>
        ''' ACNID is a String, so its text goes out unparsed.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=113)>  _
        Public ACNID As String
        
        ''' <summary>
        ''' BillOfLading sits apart from HouseBillNo, MasterHouseBillNo and OceanBillNo at Orders
        ''' 152 to 154. None of them is filled from another.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=114)>  _
        Public BillOfLading As String
        
        ''' <summary>
        ''' Nothing goes out as nil, which differs from DateTime.MinValue. A caller that uses
        ''' MinValue to mean no date sends it as a real timestamp instead of leaving the date empty.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=115),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public LoadingDate As Global.System.Nullable(Of Date)
        
        ''' <summary>
        ''' Each port is sent as a code and a name in two members. They are not checked against each
        ''' other, so a code and a name for different ports are sent as given.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=116)>  _
        Public PortDepartureCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=117)>  _
        Public PortDeparture As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=118)>  _
        Public PortArrivalCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=119)>  _
        Public PortArrival As String
        
        ''' <summary>
        ''' Discharge is a third port pair at Orders 120 and 121, beside departure and arrival, and
        ''' it can differ from PortArrival.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=120)>  _
        Public PortDischargeCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=121)>  _
        Public PortDischarge As String
        
        ''' <summary>
        ''' No order is enforced between EstDateDepart and EstDateArrival. An arrival earlier than
        ''' the departure is sent exactly as set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=122),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public EstDateDepart As Global.System.Nullable(Of Date)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=123),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public EstDateArrival As Global.System.Nullable(Of Date)
        
        ''' <summary>
        ''' Each Ft and M member is sent as a separate value. Nothing here derives one from the
        ''' other or checks that the two agree, so the caller has to fill both. If they hold cubic
        ''' feet and cubic metres, 10 M pairs with about 353.1 Ft (10 × 35.3147). Decimals are
        ''' written in invariant XML form, such as 12.5 and never 12,5, whatever the UI culture.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=124),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public NetVolumeFt As Global.System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Decimal keeps exact base-ten digits, so 12.5 is stored without the binary rounding a
        ''' Double would add.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=125),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public NetVolumeM As Global.System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' No rule here ties net, gross and chargeable volumes together. A gross volume smaller
        ''' than the net volume is still sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=126),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GrossVolumeFt As Global.System.Nullable(Of Decimal)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=127),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GrossVolumeM As Global.System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Chargeable volume is a supplied value, not picked here from gross or net. The caller
        ''' decides it and fills both units.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=128),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ChargeableVolumeFt As Global.System.Nullable(Of Decimal)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=129),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ChargeableVolumeM As Global.System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Each weight and its LBS twin are two independent values, and neither is computed from
        ''' the other here. If the unsuffixed member holds kilograms, 100 pairs with about 220.5 LBS
        ''' (100 × 2.20462).
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=130),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public NetWeight As Global.System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' For a pairing the other way round, 500 LBS matches about 226.8 in the unsuffixed member
        ''' (500 ÷ 2.20462), if that member holds kilograms.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=131),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public NetWeightLBS As Global.System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Gross is not computed as net plus tare here. With a net of 100 and a tare of 20, the
        ''' caller must set GrossWeight to 120 itself if that is the rule it wants.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=132),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public TareWeight As Global.System.Nullable(Of Decimal)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=133),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public TareWeightLBS As Global.System.Nullable(Of Decimal)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=134),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GrossWeight As Global.System.Nullable(Of Decimal)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=135),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GrossWeightLBS As Global.System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' VolumetricWeight is supplied as a value, not derived from the volume members. Any
        ''' volume-to-weight factor is the caller's to apply before filling it and its LBS twin.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=136),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public VolumetricWeight As Global.System.Nullable(Of Decimal)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=137),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public VolumetricWeightLBS As Global.System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Like the chargeable volume, this is chosen by the caller. Nothing here takes the larger
        ''' of GrossWeight and VolumetricWeight.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=138),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ChargeableWeight As Global.System.Nullable(Of Decimal)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=139),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ChargeableWeightLBS As Global.System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Container numbers are text, so their letter prefixes and check digits are sent unaltered
        ''' and are never checked.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=140)>  _
        Public ShippingContainerNo As String
        
        ''' <summary>
        ''' ShippingContainerTime is a Date, so it carries a full date and time, not a time alone.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=141),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ShippingContainerTime As Global.System.Nullable(Of Date)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=142)>  _
        Public ContainerSealNo As String
        
        ''' <summary>
        ''' ContainerISOType and ContainerMode are free text and are sent unchecked.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=143)>  _
        Public ContainerISOType As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=144)>  _
        Public ContainerMode As String
        
        ''' <summary>
        ''' GroupageNo is free text and is not compared with the bill or container numbers.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=145)>  _
        Public GroupageNo As String
        
        ''' <summary>
        ''' The three agent dates are separate timestamps. No order among faxed, instructed and
        ''' couriered is checked, and any of them may be Nothing while the others are set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=146),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public AgentFaxedDate As Global.System.Nullable(Of Date)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=147),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public AgentInstructedDate As Global.System.Nullable(Of Date)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=148),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public AgentCourieredDate As Global.System.Nullable(Of Date)
        
        ''' <summary>
        ''' The counts are plain Integers with no range check, so zero or negative values are sent
        ''' unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=149),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public NumberPieces As Global.System.Nullable(Of Integer)
        
        ''' <summary>
        ''' NumberCases is not compared with NumberPieces, so five cases with three pieces is sent
        ''' as is.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=150),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public NumberCases As Global.System.Nullable(Of Integer)
        
        ''' <summary>
        ''' PackUnits is text, so it travels beside the two counts without being added to or checked
        ''' against them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=151)>  _
        Public PackUnits As String
        
        ''' <summary>
        ''' The three bill numbers at 152 to 154 are independent text fields. A house bill with no
        ''' master bill, or the reverse, is sent as set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=152)>  _
        Public HouseBillNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=153)>  _
        Public MasterHouseBillNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=154)>  _
        Public OceanBillNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=155)>  _
        Public MAWBNo As String
        
        ''' <summary>
        ''' MAWBNo and HAWBNo are two independent texts. Neither is checked to belong to the other.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=156)>  _
        Public HAWBNo As String
        
        ''' <summary>
        ''' Despite its name, C3FormSent holds a Date, not a Boolean.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=157),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public C3FormSent As Global.System.Nullable(Of Date)
        
        ''' <summary>
        ''' Duty is a bare Decimal, and no currency member accompanies it in this request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=158),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Duty As Global.System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' ClearedDate and ClearedReferenceNo are independent members, so either one can be sent
        ''' without the other.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=159),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ClearedDate As Global.System.Nullable(Of Date)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=160)>  _
        Public ClearedReferenceNo As String
        
        ''' <summary>
        ''' DutyInvoiceTo is text, not a key, so it is not matched to ClientID or to any party ID.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=161)>  _
        Public DutyInvoiceTo As String
        
        ''' <summary>
        ''' InsuredValue is a bare Decimal, and no currency member accompanies it either.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=162),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public InsuredValue As Global.System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' This date is separate from OriginDeliveryToStoreDate at Order 200. The two are distinct
        ''' elements, and neither is copied into the other.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=163),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DeliveryToStoreDate As Global.System.Nullable(Of Date)
        
        ''' <summary>
        ''' DeliveryToClientDate is not checked against DeliveryDateOffered or DeliveryDateAgreed at
        ''' 190 and 191.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=164),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DeliveryToClientDate As Global.System.Nullable(Of Date)
        
        ''' <summary>
        ''' A Nullable Boolean has three states: True, False and Nothing. Nothing is sent as nil, so
        ''' a flag that was never answered stays distinct from False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=165),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public QuarantineFumigation As Global.System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Booleans are written as lowercase true or false in the XML text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=166),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public QuarantinePerishable As Global.System.Nullable(Of Boolean)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=167),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public QuarantineFlammable As Global.System.Nullable(Of Boolean)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=168),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public QuarantinePersonalEffects As Global.System.Nullable(Of Boolean)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=169),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public QuarantineHazardous As Global.System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' The six quarantine flags are independent, so any combination, including all True or all
        ''' Nothing, is sent as set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=170),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public QuarantineTimber As Global.System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' QuarantineClearedDate is separate from the six quarantine flags above it. A cleared date
        ''' can be sent whatever those flags hold.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=171),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public QuarantineClearedDate As Global.System.Nullable(Of Date)
        
        ''' <summary>
        ''' The two prepaid flags are independent Nullable Booleans. Both can be True, both can be
        ''' False, or either can be left as Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=172),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public AirwaybillPrepaidWT As Global.System.Nullable(Of Boolean)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=173),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public AirwaybillPrepaidOther As Global.System.Nullable(Of Boolean)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=174)>  _
        Public CustomsRegNo As String
        
        ''' <summary>
        ''' The two note lines have no automatic wrapping. A long note in AirwaybillNotes1 is not
        ''' split over into AirwaybillNotes2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=175)>  _
        Public AirwaybillNotes1 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=176)>  _
        Public AirwaybillNotes2 As String
        
        ''' <summary>
        ''' IATARate is a String, not a Decimal, so no numeric check or invariant number formatting
        ''' applies to it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=177)>  _
        Public IATARate As String
        
        ''' <summary>
        ''' Passport numbers are text, so letters and leading zeros in them are kept.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=178)>  _
        Public ClientPassportNumber As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=179)>  _
        Public ClientPassportCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=180)>  _
        Public ClientPassportAuthority As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=181)>  _
        Public ClientPassportNationality As String
        
        ''' <summary>
        ''' The plural ClientPassportFirstnames holds the given names in one string, separate from
        ''' Firstname at Order 17, and nothing copies one into the other.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=182)>  _
        Public ClientPassportFirstnames As String
        
        ''' <summary>
        ''' The passport surname is likewise independent of Surname at Order 18, so the two can
        ''' differ without any complaint on this side.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=183)>  _
        Public ClientPassportSurname As String
        
        ''' <summary>
        ''' A birth date held as Local midnight carries an offset. At +10:00, 00:00 on a given day
        ''' is 14:00 Z on the previous day, so a reader that converts to UTC and keeps only the date
        ''' part gets the day before.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=184),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ClientPassportDateOfBirth As Global.System.Nullable(Of Date)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=185)>  _
        Public ClientPassportPlaceOfBirth As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=186),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ClientPassportIssueDate As Global.System.Nullable(Of Date)
        
        ''' <summary>
        ''' Expiry is not checked to fall after the issue date or after today, so an expired
        ''' passport is sent unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=187),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ClientPassportExpiryDate As Global.System.Nullable(Of Date)
        
        ''' <summary>
        ''' ActualArrivalDate sits apart from EstDateArrival at Order 123. The two are sent side by
        ''' side, and neither replaces the other.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=188),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ActualArrivalDate As Global.System.Nullable(Of Date)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=189),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ContainerClearedToWarehouseDate As Global.System.Nullable(Of Date)
        
        ''' <summary>
        ''' DeliveryDateAgreed is not required to equal or follow DeliveryDateOffered. Both are sent
        ''' as set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=190),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DeliveryDateOffered As Global.System.Nullable(Of Date)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=191),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DeliveryDateAgreed As Global.System.Nullable(Of Date)
        
        ''' <summary>
        ''' The flag and its date are separate members, and nothing links them. A True flag with no
        ''' date, or a date with a False flag, is sent exactly as set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=192),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CustomsFormReceived As Global.System.Nullable(Of Boolean)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=193),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CustomsFormReceivedDate As Global.System.Nullable(Of Date)
        
        ''' <summary>
        ''' The same applies here: ShipmentMovedToStore and ShipmentMovedToStoreDate are set and
        ''' sent independently.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=194),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ShipmentMovedToStore As Global.System.Nullable(Of Boolean)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=195),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ShipmentMovedToStoreDate As Global.System.Nullable(Of Date)
        
        ''' <summary>
        ''' NESCertificateNumber is text and is not validated here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=196)>  _
        Public NESCertificateNumber As String
        
        ''' <summary>
        ''' This date and FlightTransferNo at Order 198 are independent, just like the flag-and-date
        ''' pairs above.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=197),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public FlightTransferDate As Global.System.Nullable(Of Date)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=198)>  _
        Public FlightTransferNo As String
        
        ''' <summary>
        ''' CustomsExceptions is free text with no list of allowed values.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=199)>  _
        Public CustomsExceptions As String
        
        ''' <summary>
        ''' These last three dates follow the same rules for time of day and Kind as the other Date
        ''' members.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=200),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public OriginDeliveryToStoreDate As Global.System.Nullable(Of Date)
        
        ''' <summary>
        ''' No order is enforced between OriginCutOffDate and OriginDeliveryToStoreDate.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=201),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public OriginCutOffDate As Global.System.Nullable(Of Date)
        
        ''' <summary>
        ''' Order 202 is the highest number, which makes 203 members in all; a member appended after
        ''' this one would take 203.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=202),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ArrivalAtTerminalDate As Global.System.Nullable(Of Date)
        
        ''' <summary>
        ''' XmlSerializer requires a public parameterless constructor, so this one has to stay. An
        ''' instance built this way has every member set to Nothing. Until the caller assigns them,
        ''' the nullable members go out as nil elements and the strings are omitted.
        ''' </summary>
        Public Sub New()
            ' Only the Object constructor runs, and no member gets a default. Reading Value on any
            ' nullable member before it is assigned throws InvalidOperationException.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' All 203 parameters are positional and run in the same sequence as the Order values, 0
        ''' through 202. Many neighbours share a type, so some swaps still compile and send each
        ''' value under the other's element: NetVolumeFt with NetVolumeM, Address2 with Address3, or
        ''' EstDateDepart with EstDateArrival. Named arguments such as NetVolumeM:=10D make the
        ''' pairing explicit.
        ''' </summary>
        Public Sub New(ByVal MoverIDOrigin As Global.System.Nullable(Of Integer), ByVal JobIDOrigin As Global.System.Nullable(Of Integer), ByVal MoverIDConsolidation As Global.System.Nullable(Of Integer), ByVal JobIDConsolidation As Global.System.Nullable(Of Integer), ByVal MoverIDTransit As Global.System.Nullable(Of Integer), ByVal JobIDTransit As Global.System.Nullable(Of Integer), ByVal MoverIDDestination As Global.System.Nullable(Of Integer), ByVal JobIDDestination As Global.System.Nullable(Of Integer), ByVal JobTypeID As Global.System.Nullable(Of Integer), ByVal JobRefID As String, ByVal ClientID As Global.System.Nullable(Of Integer), ByVal EntryDate As Global.System.Nullable(Of Date), ByVal SpecialInstructions As String, ByVal Equipment As String, ByVal JobCube As String, ByVal CompanyName As String, ByVal Title As String, ByVal Firstname As String, ByVal Surname As String, ByVal Position As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Address3 As String, ByVal Address4 As String, ByVal Postcode As String, ByVal CountryID As Global.System.Nullable(Of Integer), ByVal Zone As String, ByVal Telephone As String, ByVal Mobile As String, ByVal Fax As String, ByVal Email As String, ByVal DirectionNotes As String, ByVal BuildingType As String, ByVal Access As String, ByVal Parking As String, ByVal DCompanyName As String, ByVal DTitle As String, ByVal DFirstname As String, ByVal DSurname As String, ByVal DPosition As String, ByVal DAddress1 As String, ByVal DAddress2 As String, ByVal DAddress3 As String, ByVal DAddress4 As String, ByVal DPostcode As String, ByVal DCountryID As Global.System.Nullable(Of Integer), ByVal DZone As String, ByVal DTelephone As String, ByVal DMobile As String, ByVal DFax As String, ByVal DEmail As String, ByVal DDirectionNotes As String, ByVal DBuildingType As String, ByVal DAccess As String, ByVal DParking As String, ByVal Terms As String, ByVal ShippingAgentID As Global.System.Nullable(Of Integer), ByVal ShippingAgent As String, ByVal ShippingContact As String, ByVal ShippingAddress1 As String, ByVal ShippingAddress2 As String, ByVal ShippingAddress3 As String, ByVal ShippingAddress4 As String, ByVal ShippingPostcode As String, ByVal ShippingCountryID As Global.System.Nullable(Of Integer), ByVal ShippingLocationID As String, ByVal ShippingTelephone As String, ByVal ShippingFax As String, ByVal ShippingEmail As String, ByVal ShippingLineID As Global.System.Nullable(Of Integer), ByVal ShippingLine As String, ByVal ShippingLineContact As String, ByVal ShippingLineAddress1 As String, ByVal ShippingLineAddress2 As String, ByVal ShippingLineAddress3 As String, ByVal ShippingLineAddress4 As String, ByVal ShippingLinePostcode As String, ByVal ShippingLineCountryID As Global.System.Nullable(Of Integer), ByVal ShippingLineLocationID As String, ByVal ShippingLineTelephone As String, ByVal ShippingLineFax As String, ByVal ShippingLineEmail As String, ByVal ShippingConID As Global.System.Nullable(Of Integer), ByVal ShippingCon As String, ByVal ShippingConContact As String, ByVal ShippingConAddress1 As String, ByVal ShippingConAddress2 As String, ByVal ShippingConAddress3 As String, ByVal ShippingConAddress4 As String, ByVal ShippingConPostcode As String, ByVal ShippingConCountryID As Global.System.Nullable(Of Integer), ByVal ShippingConLocationID As String, ByVal ShippingConTelephone As String, ByVal ShippingConFax As String, ByVal ShippingConEmail As String, ByVal ShippingAgentDestID As Global.System.Nullable(Of Integer), ByVal ShippingAgentDest As String, ByVal ShippingContactDest As String, ByVal ShippingDestAddress1 As String, ByVal ShippingDestAddress2 As String, ByVal ShippingDestAddress3 As String, ByVal ShippingDestAddress4 As String, ByVal ShippingDestPostcode As String, ByVal ShippingDestCountryID As Global.System.Nullable(Of Integer), ByVal ShippingDestLocationID As String, ByVal ShippingTelephoneDest As String, ByVal ShippingFaxDest As String, ByVal ShippingEmailDest As String, ByVal ShippingType As String, ByVal VesselNo As String, ByVal Vessel As String, ByVal VesselVoyageNo As String, ByVal BookingRef As String, ByVal ACNID As String, ByVal BillOfLading As String, ByVal LoadingDate As Global.System.Nullable(Of Date), ByVal PortDepartureCode As String, ByVal PortDeparture As String, ByVal PortArrivalCode As String, ByVal PortArrival As String, ByVal PortDischargeCode As String, ByVal PortDischarge As String, ByVal EstDateDepart As Global.System.Nullable(Of Date), ByVal EstDateArrival As Global.System.Nullable(Of Date), ByVal NetVolumeFt As Global.System.Nullable(Of Decimal), ByVal NetVolumeM As Global.System.Nullable(Of Decimal), ByVal GrossVolumeFt As Global.System.Nullable(Of Decimal), ByVal GrossVolumeM As Global.System.Nullable(Of Decimal), ByVal ChargeableVolumeFt As Global.System.Nullable(Of Decimal), ByVal ChargeableVolumeM As Global.System.Nullable(Of Decimal), ByVal NetWeight As Global.System.Nullable(Of Decimal), ByVal NetWeightLBS As Global.System.Nullable(Of Decimal), ByVal TareWeight As Global.System.Nullable(Of Decimal), ByVal TareWeightLBS As Global.System.Nullable(Of Decimal), ByVal GrossWeight As Global.System.Nullable(Of Decimal), ByVal GrossWeightLBS As Global.System.Nullable(Of Decimal), ByVal VolumetricWeight As Global.System.Nullable(Of Decimal), ByVal VolumetricWeightLBS As Global.System.Nullable(Of Decimal), ByVal ChargeableWeight As Global.System.Nullable(Of Decimal), ByVal ChargeableWeightLBS As Global.System.Nullable(Of Decimal), ByVal ShippingContainerNo As String, ByVal ShippingContainerTime As Global.System.Nullable(Of Date), ByVal ContainerSealNo As String, ByVal ContainerISOType As String, ByVal ContainerMode As String, ByVal GroupageNo As String, ByVal AgentFaxedDate As Global.System.Nullable(Of Date), ByVal AgentInstructedDate As Global.System.Nullable(Of Date), ByVal AgentCourieredDate As Global.System.Nullable(Of Date), ByVal NumberPieces As Global.System.Nullable(Of Integer), ByVal NumberCases As Global.System.Nullable(Of Integer), ByVal PackUnits As String, ByVal HouseBillNo As String, ByVal MasterHouseBillNo As String, ByVal OceanBillNo As String, ByVal MAWBNo As String, ByVal HAWBNo As String, ByVal C3FormSent As Global.System.Nullable(Of Date), ByVal Duty As Global.System.Nullable(Of Decimal), ByVal ClearedDate As Global.System.Nullable(Of Date), ByVal ClearedReferenceNo As String, ByVal DutyInvoiceTo As String, ByVal InsuredValue As Global.System.Nullable(Of Decimal), ByVal DeliveryToStoreDate As Global.System.Nullable(Of Date), ByVal DeliveryToClientDate As Global.System.Nullable(Of Date), ByVal QuarantineFumigation As Global.System.Nullable(Of Boolean), ByVal QuarantinePerishable As Global.System.Nullable(Of Boolean), ByVal QuarantineFlammable As Global.System.Nullable(Of Boolean), ByVal QuarantinePersonalEffects As Global.System.Nullable(Of Boolean), ByVal QuarantineHazardous As Global.System.Nullable(Of Boolean), ByVal QuarantineTimber As Global.System.Nullable(Of Boolean), ByVal QuarantineClearedDate As Global.System.Nullable(Of Date), ByVal AirwaybillPrepaidWT As Global.System.Nullable(Of Boolean), ByVal AirwaybillPrepaidOther As Global.System.Nullable(Of Boolean), ByVal CustomsRegNo As String, ByVal AirwaybillNotes1 As String, ByVal AirwaybillNotes2 As String, ByVal IATARate As String, ByVal ClientPassportNumber As String, ByVal ClientPassportCode As String, ByVal ClientPassportAuthority As String, ByVal ClientPassportNationality As String, ByVal ClientPassportFirstnames As String, ByVal ClientPassportSurname As String, ByVal ClientPassportDateOfBirth As Global.System.Nullable(Of Date), ByVal ClientPassportPlaceOfBirth As String, ByVal ClientPassportIssueDate As Global.System.Nullable(Of Date), ByVal ClientPassportExpiryDate As Global.System.Nullable(Of Date), ByVal ActualArrivalDate As Global.System.Nullable(Of Date), ByVal ContainerClearedToWarehouseDate As Global.System.Nullable(Of Date), ByVal DeliveryDateOffered As Global.System.Nullable(Of Date), ByVal DeliveryDateAgreed As Global.System.Nullable(Of Date), ByVal CustomsFormReceived As Global.System.Nullable(Of Boolean), ByVal CustomsFormReceivedDate As Global.System.Nullable(Of Date), ByVal ShipmentMovedToStore As Global.System.Nullable(Of Boolean), ByVal ShipmentMovedToStoreDate As Global.System.Nullable(Of Date), ByVal NESCertificateNumber As String, ByVal FlightTransferDate As Global.System.Nullable(Of Date), ByVal FlightTransferNo As String, ByVal CustomsExceptions As String, ByVal OriginDeliveryToStoreDate As Global.System.Nullable(Of Date), ByVal OriginCutOffDate As Global.System.Nullable(Of Date), ByVal ArrivalAtTerminalDate As Global.System.Nullable(Of Date))
            ' This runs before any field is assigned. The base is Object, so nothing it does can
            ' overwrite the assignments below.
            MyBase.New
            ' Each line stores its parameter under the member of the same name, exactly as given.
            ' Nothing replaces Nothing with a default, trims text, converts units or compares
            ' dates, so the request holds exactly what the caller passed.
            Me.MoverIDOrigin = MoverIDOrigin
            ' Me is what selects the field: each parameter shares its field's name and hides it
            ' inside this constructor. Without Me, a line like the one below would assign the
            ' parameter to itself and leave the field as Nothing.
            Me.JobIDOrigin = JobIDOrigin
            Me.MoverIDConsolidation = MoverIDConsolidation
            Me.JobIDConsolidation = JobIDConsolidation
            Me.MoverIDTransit = MoverIDTransit
            Me.JobIDTransit = JobIDTransit
            Me.MoverIDDestination = MoverIDDestination
            Me.JobIDDestination = JobIDDestination
            Me.JobTypeID = JobTypeID
            ' A String parameter is stored by reference. .NET strings are immutable, so the caller
            ' cannot alter this text afterwards through its own variable.
            Me.JobRefID = JobRefID
            Me.ClientID = ClientID
            ' The Date keeps whatever Kind the caller built it with. Nothing converts it to UTC
            ' here, so the offset written later follows that Kind.
            Me.EntryDate = EntryDate
            Me.SpecialInstructions = SpecialInstructions
            Me.Equipment = Equipment
            Me.JobCube = JobCube
            ' The first contact block is copied one member at a time. Each parameter lands only in
            ' its own field, so leaving one as Nothing never blanks a neighbour.
            Me.CompanyName = CompanyName
            Me.Title = Title
            Me.Firstname = Firstname
            Me.Surname = Surname
            Me.Position = Position
            Me.Address1 = Address1
            Me.Address2 = Address2
            Me.Address3 = Address3
            Me.Address4 = Address4
            Me.Postcode = Postcode
            ' Nullable values are structures and are copied on assignment, so later changes to the
            ' caller's variable never reach the request.
            Me.CountryID = CountryID
            Me.Zone = Zone
            Me.Telephone = Telephone
            Me.Mobile = Mobile
            Me.Fax = Fax
            Me.Email = Email
            Me.DirectionNotes = DirectionNotes
            Me.BuildingType = BuildingType
            Me.Access = Access
            Me.Parking = Parking
            ' The D block assignments read only the D-prefixed parameters and never the first
            ' block's. An unset D parameter stays Nothing even when its twin has text.
            Me.DCompanyName = DCompanyName
            Me.DTitle = DTitle
            Me.DFirstname = DFirstname
            Me.DSurname = DSurname
            Me.DPosition = DPosition
            Me.DAddress1 = DAddress1
            Me.DAddress2 = DAddress2
            Me.DAddress3 = DAddress3
            Me.DAddress4 = DAddress4
            Me.DPostcode = DPostcode
            Me.DCountryID = DCountryID
            Me.DZone = DZone
            Me.DTelephone = DTelephone
            Me.DMobile = DMobile
            Me.DFax = DFax
            Me.DEmail = DEmail
            Me.DDirectionNotes = DDirectionNotes
            Me.DBuildingType = DBuildingType
            Me.DAccess = DAccess
            Me.DParking = DParking
            Me.Terms = Terms
            ' The party blocks begin here, in the same 13-member order as their Order values, so a
            ' missing line in this run would be easy to spot against the field list.
            Me.ShippingAgentID = ShippingAgentID
            Me.ShippingAgent = ShippingAgent
            Me.ShippingContact = ShippingContact
            Me.ShippingAddress1 = ShippingAddress1
            Me.ShippingAddress2 = ShippingAddress2
            Me.ShippingAddress3 = ShippingAddress3
            Me.ShippingAddress4 = ShippingAddress4
            Me.ShippingPostcode = ShippingPostcode
            Me.ShippingCountryID = ShippingCountryID
            Me.ShippingLocationID = ShippingLocationID
            Me.ShippingTelephone = ShippingTelephone
            Me.ShippingFax = ShippingFax
            Me.ShippingEmail = ShippingEmail
            Me.ShippingLineID = ShippingLineID
            Me.ShippingLine = ShippingLine
            Me.ShippingLineContact = ShippingLineContact
            Me.ShippingLineAddress1 = ShippingLineAddress1
            Me.ShippingLineAddress2 = ShippingLineAddress2
            Me.ShippingLineAddress3 = ShippingLineAddress3
            Me.ShippingLineAddress4 = ShippingLineAddress4
            Me.ShippingLinePostcode = ShippingLinePostcode
            Me.ShippingLineCountryID = ShippingLineCountryID
            Me.ShippingLineLocationID = ShippingLineLocationID
            Me.ShippingLineTelephone = ShippingLineTelephone
            Me.ShippingLineFax = ShippingLineFax
            Me.ShippingLineEmail = ShippingLineEmail
            Me.ShippingConID = ShippingConID
            Me.ShippingCon = ShippingCon
            Me.ShippingConContact = ShippingConContact
            Me.ShippingConAddress1 = ShippingConAddress1
            Me.ShippingConAddress2 = ShippingConAddress2
            Me.ShippingConAddress3 = ShippingConAddress3
            Me.ShippingConAddress4 = ShippingConAddress4
            Me.ShippingConPostcode = ShippingConPostcode
            Me.ShippingConCountryID = ShippingConCountryID
            Me.ShippingConLocationID = ShippingConLocationID
            Me.ShippingConTelephone = ShippingConTelephone
            Me.ShippingConFax = ShippingConFax
            Me.ShippingConEmail = ShippingConEmail
            ' The Dest block's mixed spellings appear in both the field and the parameter.
            ' Renaming a field means changing this assignment too, because Me names the field.
            Me.ShippingAgentDestID = ShippingAgentDestID
            Me.ShippingAgentDest = ShippingAgentDest
            Me.ShippingContactDest = ShippingContactDest
            Me.ShippingDestAddress1 = ShippingDestAddress1
            Me.ShippingDestAddress2 = ShippingDestAddress2
            Me.ShippingDestAddress3 = ShippingDestAddress3
            Me.ShippingDestAddress4 = ShippingDestAddress4
            Me.ShippingDestPostcode = ShippingDestPostcode
            Me.ShippingDestCountryID = ShippingDestCountryID
            Me.ShippingDestLocationID = ShippingDestLocationID
            Me.ShippingTelephoneDest = ShippingTelephoneDest
            Me.ShippingFaxDest = ShippingFaxDest
            Me.ShippingEmailDest = ShippingEmailDest
            Me.ShippingType = ShippingType
            Me.VesselNo = VesselNo
            Me.Vessel = Vessel
            Me.VesselVoyageNo = VesselVoyageNo
            Me.BookingRef = BookingRef
            Me.ACNID = ACNID
            Me.BillOfLading = BillOfLading
            ' LoadingDate is copied with no check against EstDateDepart or the other shipping
            ' dates.
            Me.LoadingDate = LoadingDate
            Me.PortDepartureCode = PortDepartureCode
            Me.PortDeparture = PortDeparture
            Me.PortArrivalCode = PortArrivalCode
            Me.PortArrival = PortArrival
            Me.PortDischargeCode = PortDischargeCode
            Me.PortDischarge = PortDischarge
            ' EstDateDepart and EstDateArrival are both Nullable Date. Two arguments passed in
            ' swapped order would land here silently, swapping the dates on the wire.
            Me.EstDateDepart = EstDateDepart
            Me.EstDateArrival = EstDateArrival
            Me.NetVolumeFt = NetVolumeFt
            ' Each unit pair is copied straight across. Assigning NetVolumeFt here from NetVolumeM
            ' would compile, because both are Nullable Decimal, so the names must match line by
            ' line.
            Me.NetVolumeM = NetVolumeM
            Me.GrossVolumeFt = GrossVolumeFt
            Me.GrossVolumeM = GrossVolumeM
            Me.ChargeableVolumeFt = ChargeableVolumeFt
            Me.ChargeableVolumeM = ChargeableVolumeM
            ' The weight is copied as given, and no kilogram-to-pound step runs between NetWeight
            ' and NetWeightLBS.
            Me.NetWeight = NetWeight
            Me.NetWeightLBS = NetWeightLBS
            Me.TareWeight = TareWeight
            Me.TareWeightLBS = TareWeightLBS
            ' Gross weight is taken only from its own parameter and is never summed from net and
            ' tare.
            Me.GrossWeight = GrossWeight
            Me.GrossWeightLBS = GrossWeightLBS
            Me.VolumetricWeight = VolumetricWeight
            Me.VolumetricWeightLBS = VolumetricWeightLBS
            Me.ChargeableWeight = ChargeableWeight
            Me.ChargeableWeightLBS = ChargeableWeightLBS
            Me.ShippingContainerNo = ShippingContainerNo
            Me.ShippingContainerTime = ShippingContainerTime
            Me.ContainerSealNo = ContainerSealNo
            Me.ContainerISOType = ContainerISOType
            Me.ContainerMode = ContainerMode
            Me.GroupageNo = GroupageNo
            Me.AgentFaxedDate = AgentFaxedDate
            Me.AgentInstructedDate = AgentInstructedDate
            Me.AgentCourieredDate = AgentCourieredDate
            ' The counts are stored with no check for zero or negative values.
            Me.NumberPieces = NumberPieces
            Me.NumberCases = NumberCases
            Me.PackUnits = PackUnits
            Me.HouseBillNo = HouseBillNo
            Me.MasterHouseBillNo = MasterHouseBillNo
            Me.OceanBillNo = OceanBillNo
            Me.MAWBNo = MAWBNo
            Me.HAWBNo = HAWBNo
            ' C3FormSent is stored as a Date. A caller passing a Boolean-like value would fail to
            ' compile, since no conversion from Boolean to Date exists.
            Me.C3FormSent = C3FormSent
            ' Duty and InsuredValue below are copied as plain Decimals, with no rounding to any
            ' number of decimal places.
            Me.Duty = Duty
            Me.ClearedDate = ClearedDate
            Me.ClearedReferenceNo = ClearedReferenceNo
            Me.DutyInvoiceTo = DutyInvoiceTo
            Me.InsuredValue = InsuredValue
            Me.DeliveryToStoreDate = DeliveryToStoreDate
            Me.DeliveryToClientDate = DeliveryToClientDate
            ' Each of the six flags is copied on its own. Nothing stays Nothing and is sent as
            ' nil, not as False.
            Me.QuarantineFumigation = QuarantineFumigation
            Me.QuarantinePerishable = QuarantinePerishable
            Me.QuarantineFlammable = QuarantineFlammable
            Me.QuarantinePersonalEffects = QuarantinePersonalEffects
            Me.QuarantineHazardous = QuarantineHazardous
            Me.QuarantineTimber = QuarantineTimber
            Me.QuarantineClearedDate = QuarantineClearedDate
            ' The two prepaid flags are copied independently, so setting one never clears the
            ' other.
            Me.AirwaybillPrepaidWT = AirwaybillPrepaidWT
            Me.AirwaybillPrepaidOther = AirwaybillPrepaidOther
            Me.CustomsRegNo = CustomsRegNo
            Me.AirwaybillNotes1 = AirwaybillNotes1
            Me.AirwaybillNotes2 = AirwaybillNotes2
            Me.IATARate = IATARate
            Me.ClientPassportNumber = ClientPassportNumber
            Me.ClientPassportCode = ClientPassportCode
            Me.ClientPassportAuthority = ClientPassportAuthority
            Me.ClientPassportNationality = ClientPassportNationality
            Me.ClientPassportFirstnames = ClientPassportFirstnames
            Me.ClientPassportSurname = ClientPassportSurname
            ' The date of birth is stored with the caller's Kind and time, and no normalising to
            ' midnight happens.
            Me.ClientPassportDateOfBirth = ClientPassportDateOfBirth
            Me.ClientPassportPlaceOfBirth = ClientPassportPlaceOfBirth
            Me.ClientPassportIssueDate = ClientPassportIssueDate
            Me.ClientPassportExpiryDate = ClientPassportExpiryDate
            Me.ActualArrivalDate = ActualArrivalDate
            Me.ContainerClearedToWarehouseDate = ContainerClearedToWarehouseDate
            Me.DeliveryDateOffered = DeliveryDateOffered
            Me.DeliveryDateAgreed = DeliveryDateAgreed
            ' The flag and the date that follow are copied separately, so a True flag does not
            ' fill in a missing date.
            Me.CustomsFormReceived = CustomsFormReceived
            Me.CustomsFormReceivedDate = CustomsFormReceivedDate
            Me.ShipmentMovedToStore = ShipmentMovedToStore
            Me.ShipmentMovedToStoreDate = ShipmentMovedToStoreDate
            Me.NESCertificateNumber = NESCertificateNumber
            Me.FlightTransferDate = FlightTransferDate
            Me.FlightTransferNo = FlightTransferNo
            Me.CustomsExceptions = CustomsExceptions
            Me.OriginDeliveryToStoreDate = OriginDeliveryToStoreDate
            Me.OriginCutOffDate = OriginCutOffDate
            ' This is the last assignment: every one of the 203 members is set by this
            ' constructor, each exactly once.
            Me.ArrivalAtTerminalDate = ArrivalAtTerminalDate
        End Sub
    End Class
End Namespace
