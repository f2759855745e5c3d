Option Strict On
Option Explicit On

Namespace DrareNexLiveServer
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="JobSyncUpdate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class JobSyncUpdateRequest
        
        ''' <summary>
        ''' First element of the body, Order 0. Under the XmlSerializer, IsNullable true writes a
        ''' Nothing value as an element marked xsi:nil instead of leaving it out. The receiver can
        ''' therefore tell "no value" from zero: Nothing gives a nil MoverIDOrigin element, while 0
        ''' gives a MoverIDOrigin element with the text 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public MoverIDOrigin As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Sits beside MoverIDOrigin, but the two are independent Nullable values. One may hold a
        ''' value while the other is nil, and nothing in this class checks that they belong
        ''' together.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public JobIDOrigin As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Orders 2 to 7 repeat the mover and job ID pair under the Consolidation, Transit and
        ''' Destination names. Each pair follows the same nil rule as the Origin pair.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public MoverIDConsolidation As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' The element name comes from the field name exactly as written, and XML names are
        ''' case-sensitive. Renaming or recasing this field therefore changes what appears on the
        ''' wire, and the other end of the exchange must change to match.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public JobIDConsolidation As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Order 4. Changing an Order value moves the element within the body, and the receiving
        ''' contract must use the same sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public MoverIDTransit As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Same nil behaviour as the other job IDs: no value travels as nil, and 0 travels as a
        ''' real value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public JobIDTransit As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Order 6, the first member of the last mover and job pair before JobTypeID.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public MoverIDDestination As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Closes the four mover and job ID pairs; the job type follows at Order 8.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public JobIDDestination As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' An Integer with no enumeration attached. Any Integer, including a negative one, passes
        ''' through unchecked, and Nothing is sent as nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public JobTypeID As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' First String member, Order 9, written between JobTypeID and ClientID. String members
        ''' carry no IsNullable setting. Under the XmlSerializer, a Nothing string leaves the
        ''' element out entirely, while an empty string still writes an empty element, so a receiver
        ''' sees these two cases differently.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public JobRefID As String
        
        ''' <summary>
        ''' Nullable like the mover and job IDs, so Nothing and 0 stay distinct on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ClientID As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' When HasValue is False this is sent as nil rather than as Date.MinValue. The Kind of a
        ''' supplied Date (Local, Utc or Unspecified) affects whether a zone offset appears in the
        ''' serialized text. Date fields filled with mixed Kinds therefore reach the receiver in
        ''' mixed forms.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public EntryDate As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Free text. This class applies no trimming, length check or validation, so whatever the
        ''' caller stores is sent as is.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12)>  _
        Public SpecialInstructions As String
        
        ''' <summary>
        ''' Free text, with the same String rule as JobRefID: Nothing omits the element and an empty
        ''' string writes an empty one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=13)>  _
        Public Equipment As String
        
        ''' <summary>
        ''' Held as text rather than as a number, so no numeric parsing, rounding or culture
        ''' formatting happens here. The caller decides how the value is written.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=14)>  _
        Public JobCube As String
        
        ''' <summary>
        ''' Orders 15 to 34 form one contact and address block: names, position, four address lines,
        ''' postcode, CountryID, zone, phone numbers, email and site notes. Orders 35 to 54 repeat
        ''' the same block with a D prefix in the same internal order, so code that fills both
        ''' blocks can mirror one assignment list.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=15)>  _
        Public CompanyName As String
        
        ''' <summary>
        ''' Plain text; nothing restricts it to a fixed set of values.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=16)>  _
        Public Title As String
        
        ''' <summary>
        ''' Stored and sent exactly as given. This class does no splitting or joining with Surname.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=17)>  _
        Public Firstname As String
        
        ''' <summary>
        ''' Independent of Firstname; either may be Nothing while the other is set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=18)>  _
        Public Surname As String
        
        ''' <summary>
        ''' Free text with no checks.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=19)>  _
        Public Position As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=20)>  _
        Public Address1 As String
        
        ''' <summary>
        ''' Second address line, Order 21; filled or left empty independently of the others.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=21)>  _
        Public Address2 As String
        
        ''' <summary>
        ''' Third address line, Order 22.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=22)>  _
        Public Address3 As String
        
        ''' <summary>
        ''' Fourth and last address line in this block, Order 23.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=23)>  _
        Public Address4 As String
        
        ''' <summary>
        ''' Kept as a String, so leading zeros, letters and spaces survive unchanged. For example,
        ''' 01234 is not reduced to 1234.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=24)>  _
        Public Postcode As String
        
        ''' <summary>
        ''' The only Nullable member inside this address block. A missing country travels as nil,
        ''' not as 0, and any Integer value is accepted without a range check.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=25),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CountryID As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Text, not an ID, so it follows the String rule rather than the nil rule used by
        ''' CountryID.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=26)>  _
        Public Zone As String
        
        ''' <summary>
        ''' Phone numbers are plain strings with no format check. Spaces, plus signs and extensions
        ''' pass through exactly as set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=27)>  _
        Public Telephone As String
        
        ''' <summary>
        ''' Same handling as Telephone: no format check, and Nothing omits the element under the
        ''' XmlSerializer.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=28)>  _
        Public Mobile As String
        
        ''' <summary>
        ''' Plain text with no format check.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=29)>  _
        Public Fax As String
        
        ''' <summary>
        ''' No address validation happens here; any text is sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=30)>  _
        Public Email As String
        
        ''' <summary>
        ''' Free text of any length, as far as this class is concerned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=31)>  _
        Public DirectionNotes As String
        
        ''' <summary>
        ''' Text rather than a code, so any value is accepted.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=32)>  _
        Public BuildingType As String
        
        ''' <summary>
        ''' Free text, Order 33.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=33)>  _
        Public Access As String
        
        ''' <summary>
        ''' Last member of the first contact block, Order 34; the D block follows.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=34)>  _
        Public Parking As String
        
        ''' <summary>
        ''' Start of the D block, Orders 35 to 54, which mirrors CompanyName through Parking field
        ''' for field. A member added to one block is not added to the other automatically, and the
        ''' mirrored order holds only as long as both lists are edited together.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=35)>  _
        Public DCompanyName As String
        
        ''' <summary>
        ''' Matches Title in the first block; free text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=36)>  _
        Public DTitle As String
        
        ''' <summary>
        ''' Matches Firstname; independent of DSurname.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=37)>  _
        Public DFirstname As String
        
        ''' <summary>
        ''' Matches Surname; may be set while DFirstname is Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=38)>  _
        Public DSurname As String
        
        ''' <summary>
        ''' Matches Position; free text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=39)>  _
        Public DPosition As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=40)>  _
        Public DAddress1 As String
        
        ''' <summary>
        ''' Second D address line, Order 41.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=41)>  _
        Public DAddress2 As String
        
        ''' <summary>
        ''' Third D address line, Order 42.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=42)>  _
        Public DAddress3 As String
        
        ''' <summary>
        ''' Fourth D address line, Order 43.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=43)>  _
        Public DAddress4 As String
        
        ''' <summary>
        ''' Kept as a String so leading zeros and letters survive, as with Postcode.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=44)>  _
        Public DPostcode As String
        
        ''' <summary>
        ''' Like CountryID, the only Nullable member in its block. No value is sent as nil, not as
        ''' 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=45),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DCountryID As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Text, following the String rule, like Zone.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=46)>  _
        Public DZone As String
        
        ''' <summary>
        ''' No format check; any text passes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=47)>  _
        Public DTelephone As String
        
        ''' <summary>
        ''' Same handling as DTelephone.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=48)>  _
        Public DMobile As String
        
        ''' <summary>
        ''' Plain text, Order 49.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=49)>  _
        Public DFax As String
        
        ''' <summary>
        ''' No validation; any text is sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=50)>  _
        Public DEmail As String
        
        ''' <summary>
        ''' Free text, Order 51.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=51)>  _
        Public DDirectionNotes As String
        
        ''' <summary>
        ''' Free text, Order 52.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=52)>  _
        Public DBuildingType As String
        
        ''' <summary>
        ''' Free text, Order 53.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=53)>  _
        Public DAccess As String
        
        ''' <summary>
        ''' Last member of the D block, Order 54.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=54)>  _
        Public DParking As String
        
        ''' <summary>
        ''' Order 55, between the D block and the first shipping party block. It is free text with
        ''' no fixed set of values.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=55)>  _
        Public Terms As String
        
        ''' <summary>
        ''' Orders 56 to 68 hold one party block: an ID, a name, a contact, four address lines, a
        ''' postcode, a country ID, a String LocationID, telephone, fax and email. The same shape
        ''' repeats for ShippingLine (69 to 81), ShippingCon (82 to 94) and the destination agent
        ''' (95 to 107), each with its own naming pattern and none with a mobile number.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=56),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ShippingAgentID As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Name text kept separate from ShippingAgentID. The class does not check that the two
        ''' refer to the same record.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=57)>  _
        Public ShippingAgent As String
        
        ''' <summary>
        ''' Free text, independent of ShippingAgent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=58)>  _
        Public ShippingContact As String
        
        ''' <summary>
        ''' Four address lines for this party, in fixed order, not joined or split.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=59)>  _
        Public ShippingAddress1 As String
        
        ''' <summary>
        ''' Second address line of this party, Order 60.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=60)>  _
        Public ShippingAddress2 As String
        
        ''' <summary>
        ''' Third address line of this party, Order 61.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=61)>  _
        Public ShippingAddress3 As String
        
        ''' <summary>
        ''' Fourth address line of this party, Order 62.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=62)>  _
        Public ShippingAddress4 As String
        
        ''' <summary>
        ''' Kept as a String so leading zeros survive.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=63)>  _
        Public ShippingPostcode As String
        
        ''' <summary>
        ''' Nullable, so a missing country is nil rather than 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=64),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ShippingCountryID As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Unlike the Integer IDs in this block, this ID is a String. Under the XmlSerializer it
        ''' carries no nil marker, since Nothing just omits the element, and it may hold any text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=65)>  _
        Public ShippingLocationID As String
        
        ''' <summary>
        ''' No format check on this number.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=66)>  _
        Public ShippingTelephone As String
        
        ''' <summary>
        ''' Plain text, Order 67.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=67)>  _
        Public ShippingFax As String
        
        ''' <summary>
        ''' Last member of the first party block, Order 68; no validation.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=68)>  _
        Public ShippingEmail As String
        
        ''' <summary>
        ''' Opens the ShippingLine block, Orders 69 to 81. Its fields mirror the agent block one for
        ''' one, in the same order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=69),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ShippingLineID As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Name text, not tied to ShippingLineID by any check here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=70)>  _
        Public ShippingLine As String
        
        ''' <summary>
        ''' Free text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=71)>  _
        Public ShippingLineContact As String
        
        ''' <summary>
        ''' First of four ShippingLine address lines, in fixed order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=72)>  _
        Public ShippingLineAddress1 As String
        
        ''' <summary>
        ''' Second ShippingLine address line.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=73)>  _
        Public ShippingLineAddress2 As String
        
        ''' <summary>
        ''' Third ShippingLine address line.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=74)>  _
        Public ShippingLineAddress3 As String
        
        ''' <summary>
        ''' Fourth ShippingLine address line.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=75)>  _
        Public ShippingLineAddress4 As String
        
        ''' <summary>
        ''' Kept as a String so leading zeros survive.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=76)>  _
        Public ShippingLinePostcode As String
        
        ''' <summary>
        ''' Nullable country ID; no value travels as nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=77),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ShippingLineCountryID As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' A String ID, like ShippingLocationID, so it is omitted rather than nil when Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=78)>  _
        Public ShippingLineLocationID As String
        
        ''' <summary>
        ''' No format check.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=79)>  _
        Public ShippingLineTelephone As String
        
        ''' <summary>
        ''' Plain text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=80)>  _
        Public ShippingLineFax As String
        
        ''' <summary>
        ''' Closes the ShippingLine block, Order 81.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=81)>  _
        Public ShippingLineEmail As String
        
        ''' <summary>
        ''' Opens the ShippingCon block, Orders 82 to 94, with the same field shape as the agent and
        ''' line blocks.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=82),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ShippingConID As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Name text, independent of ShippingConID.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=83)>  _
        Public ShippingCon As String
        
        ''' <summary>
        ''' Free text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=84)>  _
        Public ShippingConContact As String
        
        ''' <summary>
        ''' First of four ShippingCon address lines.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=85)>  _
        Public ShippingConAddress1 As String
        
        ''' <summary>
        ''' Second ShippingCon address line.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=86)>  _
        Public ShippingConAddress2 As String
        
        ''' <summary>
        ''' Third ShippingCon address line.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=87)>  _
        Public ShippingConAddress3 As String
        
        ''' <summary>
        ''' Fourth ShippingCon address line.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=88)>  _
        Public ShippingConAddress4 As String
        
        ''' <summary>
        ''' Kept as a String so leading zeros survive.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=89)>  _
        Public ShippingConPostcode As String
        
        ''' <summary>
        ''' Nullable country ID; nil when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=90),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ShippingConCountryID As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' String ID; omitted rather than nil when Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=91)>  _
        Public ShippingConLocationID As String
        
        ''' <summary>
        ''' No format check.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=92)>  _
        Public ShippingConTelephone As String
        
        ''' <summary>
        ''' Plain text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=93)>  _
        Public ShippingConFax As String
        
        ''' <summary>
        ''' Closes the ShippingCon block, Order 94.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=94)>  _
        Public ShippingConEmail As String
        
        ''' <summary>
        ''' Opens the destination agent block, Orders 95 to 107. Its names place Dest in two
        ''' positions: at the end in ShippingAgentDest, ShippingContactDest and
        ''' ShippingTelephoneDest, but in the middle in ShippingDestAddress1 and
        ''' ShippingDestPostcode. Because these names are the element names, the receiver expects
        ''' each exact spelling.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=95),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ShippingAgentDestID As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Name text, independent of ShippingAgentDestID.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=96)>  _
        Public ShippingAgentDest As String
        
        ''' <summary>
        ''' Free text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=97)>  _
        Public ShippingContactDest As String
        
        ''' <summary>
        ''' First of four destination address lines, in fixed order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=98)>  _
        Public ShippingDestAddress1 As String
        
        ''' <summary>
        ''' Second destination address line.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=99)>  _
        Public ShippingDestAddress2 As String
        
        ''' <summary>
        ''' Third destination address line.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=100)>  _
        Public ShippingDestAddress3 As String
        
        ''' <summary>
        ''' Fourth destination address line.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=101)>  _
        Public ShippingDestAddress4 As String
        
        ''' <summary>
        ''' Kept as a String so leading zeros survive.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=102)>  _
        Public ShippingDestPostcode As String
        
        ''' <summary>
        ''' Nullable country ID; nil when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=103),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ShippingDestCountryID As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' String ID; omitted rather than nil when Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=104)>  _
        Public ShippingDestLocationID As String
        
        ''' <summary>
        ''' No format check on this number.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=105)>  _
        Public ShippingTelephoneDest As String
        
        ''' <summary>
        ''' Plain text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=106)>  _
        Public ShippingFaxDest As String
        
        ''' <summary>
        ''' Closes the destination agent block, Order 107.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=107)>  _
        Public ShippingEmailDest As String
        
        ''' <summary>
        ''' A String, not an enumeration, so any text is accepted and nothing here ties it to the
        ''' vessel or air fields that follow.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=108)>  _
        Public ShippingType As String
        
        ''' <summary>
        ''' Vessel identifiers are three separate strings (Orders 109 to 111). Nothing checks that
        ''' they describe the same voyage.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=109)>  _
        Public VesselNo As String
        
        ''' <summary>
        ''' Free text, Order 110.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=110)>  _
        Public Vessel As String
        
        ''' <summary>
        ''' Free text, Order 111.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=111)>  _
        Public VesselVoyageNo As String
        
        ''' <summary>
        ''' Free text, Order 112.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=112)>  _
        Public BookingRef As String
        
        ''' <summary>
        ''' Name kept as written; its content is opaque text to this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=113)>  _
        Public ACNID As String
        
        ''' <summary>
        ''' Free text, Order 114.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=114)>  _
        Public BillOfLading As String
        
        ''' <summary>
        ''' Nullable Date: nil when unset. No ordering against EstDateDepart or the other dates is
        ''' checked.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=115),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public LoadingDate As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Each port has a code and a name as separate strings (Orders 116 to 121). Nothing keeps a
        ''' code and its name in step, so a changed code with an old name is sent as is.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=116)>  _
        Public PortDepartureCode As String
        
        ''' <summary>
        ''' Port name, paired with PortDepartureCode only by position.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=117)>  _
        Public PortDeparture As String
        
        ''' <summary>
        ''' Code for the arrival port; free text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=118)>  _
        Public PortArrivalCode As String
        
        ''' <summary>
        ''' Name for the arrival port; free text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=119)>  _
        Public PortArrival As String
        
        ''' <summary>
        ''' Code for the discharge port; free text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=120)>  _
        Public PortDischargeCode As String
        
        ''' <summary>
        ''' Name for the discharge port; free text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=121)>  _
        Public PortDischarge As String
        
        ''' <summary>
        ''' Nullable Date; nil when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=122),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public EstDateDepart As System.Nullable(Of Date)
        
        ''' <summary>
        ''' No check that this falls after EstDateDepart. For example, an arrival a day before
        ''' departure is sent unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=123),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public EstDateArrival As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Orders 124 to 139 are Decimal measures in pairs: each volume has Ft and M members, and
        ''' each weight has a plain and an LBS member. The class converts nothing between the two
        ''' members of a pair. A caller who sets only one leaves the other nil, and one who sets
        ''' both must keep them consistent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=124),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public NetVolumeFt As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Decimal keeps exact base-10 values, so 12.35 stays 12.35 rather than a binary
        ''' approximation.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=125),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public NetVolumeM As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Nullable Decimal; nil when unset, and any value including a negative one passes through.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=126),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GrossVolumeFt As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Partner of GrossVolumeFt; set independently.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=127),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GrossVolumeM As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' No relation to the net or gross volumes is enforced here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=128),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ChargeableVolumeFt As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Partner of ChargeableVolumeFt; set independently.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=129),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ChargeableVolumeM As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Net, tare and gross weights are not checked against each other. For example, 100 net
        ''' with 20 tare and 150 gross is sent unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=130),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public NetWeight As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Partner of NetWeight; no conversion is applied between them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=131),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public NetWeightLBS As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Nullable Decimal; nil when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=132),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public TareWeight As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Partner of TareWeight; set independently.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=133),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public TareWeightLBS As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Nullable Decimal; not derived from NetWeight and TareWeight.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=134),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GrossWeight As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Partner of GrossWeight; set independently.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=135),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GrossWeightLBS As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Nullable Decimal; any value passes through.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=136),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public VolumetricWeight As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Partner of VolumetricWeight; set independently.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=137),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public VolumetricWeightLBS As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Not derived from the other weights; the caller supplies it directly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=138),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ChargeableWeight As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Last of the Decimal measure pairs, Order 139.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=139),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ChargeableWeightLBS As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Container identifiers are free text (Orders 140 to 145).
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=140)>  _
        Public ShippingContainerNo As String
        
        ''' <summary>
        ''' A full Date value, which in Visual Basic holds both a date and a time of day, and not a
        ''' time alone. It is nil when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=141),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ShippingContainerTime As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Free text, Order 142.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=142)>  _
        Public ContainerSealNo As String
        
        ''' <summary>
        ''' Free text; no list of allowed values is enforced.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=143)>  _
        Public ContainerISOType As String
        
        ''' <summary>
        ''' Free text, Order 144.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=144)>  _
        Public ContainerMode As String
        
        ''' <summary>
        ''' Free text, Order 145.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=145)>  _
        Public GroupageNo As String
        
        ''' <summary>
        ''' Orders 146 to 148 are three Nullable Date milestones, each set on its own. No order
        ''' among them is enforced.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=146),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public AgentFaxedDate As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Nullable Date; nil when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=147),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public AgentInstructedDate As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Nullable Date; nil when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=148),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public AgentCourieredDate As System.Nullable(Of Date)
        
        ''' <summary>
        ''' A Nullable Integer count. Zero, negatives and Nothing are all accepted, and only Nothing
        ''' is sent as nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=149),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public NumberPieces As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Same rules as NumberPieces; the two counts are not compared.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=150),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public NumberCases As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Text, not a number, so any unit description is accepted.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=151)>  _
        Public PackUnits As String
        
        ''' <summary>
        ''' The bill numbers in Orders 152 to 156 are five independent strings. None is derived from
        ''' or checked against another.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=152)>  _
        Public HouseBillNo As String
        
        ''' <summary>
        ''' Free text, Order 153.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=153)>  _
        Public MasterHouseBillNo As String
        
        ''' <summary>
        ''' Free text, Order 154.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=154)>  _
        Public OceanBillNo As String
        
        ''' <summary>
        ''' Name kept as written; the value is opaque text here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=155)>  _
        Public MAWBNo As String
        
        ''' <summary>
        ''' Name kept as written; the value is opaque text here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=156)>  _
        Public HAWBNo As String
        
        ''' <summary>
        ''' Typed as a Nullable Date, not a Boolean, so it carries a moment rather than True or
        ''' False. No value is sent as nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=157),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public C3FormSent As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Nullable Decimal with no currency member alongside it in this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=158),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Duty As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Nullable Date; independent of ClearedReferenceNo, which may be set without it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=159),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ClearedDate As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Free text, Order 160.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=160)>  _
        Public ClearedReferenceNo As String
        
        ''' <summary>
        ''' Free text rather than an ID.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=161)>  _
        Public DutyInvoiceTo As String
        
        ''' <summary>
        ''' Nullable Decimal; exact base-10 value, nil when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=162),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public InsuredValue As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Nullable Date; not checked against DeliveryToClientDate.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=163),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DeliveryToStoreDate As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Nullable Date; nil when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=164),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DeliveryToClientDate As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Orders 165 to 170 are Nullable Boolean flags with three states: True, False and no
        ''' value. A receiver that maps nil to False loses the difference between "not set" and "set
        ''' to False".
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=165),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public QuarantineFumigation As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Three-state flag like QuarantineFumigation.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=166),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public QuarantinePerishable As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Three-state flag; independent of the other quarantine flags.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=167),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public QuarantineFlammable As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Three-state flag, Order 168.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=168),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public QuarantinePersonalEffects As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Three-state flag, Order 169.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=169),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public QuarantineHazardous As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Last quarantine flag, Order 170.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=170),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public QuarantineTimber As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Nullable Date; not tied to any flag being True.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=171),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public QuarantineClearedDate As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Name kept as written. It is a three-state Nullable Boolean, sent as nil when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=172),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public AirwaybillPrepaidWT As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Three-state flag, independent of AirwaybillPrepaidWT; both may be True at once.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=173),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public AirwaybillPrepaidOther As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Free text, Order 174.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=174)>  _
        Public CustomsRegNo As String
        
        ''' <summary>
        ''' The two airway bill note lines are separate elements and are never joined here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=175)>  _
        Public AirwaybillNotes1 As String
        
        ''' <summary>
        ''' Second note line, Order 176.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=176)>  _
        Public AirwaybillNotes2 As String
        
        ''' <summary>
        ''' Held as a String, not a Decimal, so no numeric rounding or culture formatting applies
        ''' here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=177)>  _
        Public IATARate As String
        
        ''' <summary>
        ''' Orders 178 to 187 hold passport details as text plus three Nullable Dates. Nothing
        ''' checks that the issue date precedes the expiry date or that a date of birth is set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=178)>  _
        Public ClientPassportNumber As String
        
        ''' <summary>
        ''' Free text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=179)>  _
        Public ClientPassportCode As String
        
        ''' <summary>
        ''' Free text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=180)>  _
        Public ClientPassportAuthority As String
        
        ''' <summary>
        ''' Free text rather than a country ID, unlike the CountryID members.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=181)>  _
        Public ClientPassportNationality As String
        
        ''' <summary>
        ''' Free text, independent of Firstname in the first contact block.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=182)>  _
        Public ClientPassportFirstnames As String
        
        ''' <summary>
        ''' Free text, independent of Surname.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=183)>  _
        Public ClientPassportSurname As String
        
        ''' <summary>
        ''' Nullable Date; nil when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=184),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ClientPassportDateOfBirth As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Free text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=185)>  _
        Public ClientPassportPlaceOfBirth As String
        
        ''' <summary>
        ''' Nullable Date; not compared with ClientPassportExpiryDate.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=186),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ClientPassportIssueDate As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Nullable Date; nil when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=187),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ClientPassportExpiryDate As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Nullable Date; may differ from EstDateArrival, and no comparison is made.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=188),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ActualArrivalDate As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Nullable Date; nil when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=189),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ContainerClearedToWarehouseDate As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Offered and agreed delivery dates are separate, and neither is derived from the other.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=190),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DeliveryDateOffered As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Nullable Date; nil when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=191),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DeliveryDateAgreed As System.Nullable(Of Date)
        
        ''' <summary>
        ''' This Boolean and the Date after it are set independently. True with a nil date, or a
        ''' date with False, both pass through unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=192),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CustomsFormReceived As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Nullable Date paired by position with CustomsFormReceived.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=193),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CustomsFormReceivedDate As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Same independent flag and date pairing as CustomsFormReceived.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=194),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ShipmentMovedToStore As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Nullable Date paired by position with ShipmentMovedToStore.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=195),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ShipmentMovedToStoreDate As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Name kept as written; the value is opaque text here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=196)>  _
        Public NESCertificateNumber As String
        
        ''' <summary>
        ''' This date and FlightTransferNo are set independently.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=197),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public FlightTransferDate As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Free text, Order 198.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=198)>  _
        Public FlightTransferNo As String
        
        ''' <summary>
        ''' Free text of any length, as far as this class is concerned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=199)>  _
        Public CustomsExceptions As String
        
        ''' <summary>
        ''' Nullable Date, separate from DeliveryToStoreDate; neither is copied from the other.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=200),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public OriginDeliveryToStoreDate As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Nullable Date; nil when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=201),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public OriginCutOffDate As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Last body member, Order 202. A new member needs an Order above 202, a matching
        ''' constructor parameter and assignment, and the same member on the receiving side, because
        ''' it changes the message shape that both ends share.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=202),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ArrivalAtTerminalDate As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Leaves every field at its default: each String Nothing and each Nullable with no value.
        ''' The XmlSerializer needs a public parameterless constructor to create the object before
        ''' filling it from incoming XML, and callers can use it to set only the fields they need.
        ''' </summary>
        Public Sub New()
            ' Runs Object's constructor; no other setup happens, so all fields stay at their
            ' defaults.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes one argument per body member, in the same sequence as the Order values 0 to 202.
        ''' Many neighbouring parameters share the type String or Nullable Integer, so a positional
        ''' call that shifts one argument still compiles and puts values into the wrong elements.
        ''' Named arguments tie each value to its parameter. Passing Nothing for any argument stores
        ''' Nothing in that field.
        ''' </summary>
        Public Sub New(ByVal MoverIDOrigin As System.Nullable(Of Integer), ByVal JobIDOrigin As System.Nullable(Of Integer), ByVal MoverIDConsolidation As System.Nullable(Of Integer), ByVal JobIDConsolidation As System.Nullable(Of Integer), ByVal MoverIDTransit As System.Nullable(Of Integer), ByVal JobIDTransit As System.Nullable(Of Integer), ByVal MoverIDDestination As System.Nullable(Of Integer), ByVal JobIDDestination As System.Nullable(Of Integer), ByVal JobTypeID As System.Nullable(Of Integer), ByVal JobRefID As String, ByVal ClientID As System.Nullable(Of Integer), ByVal EntryDate As System.Nullable(Of Date), ByVal SpecialInstructions As String, ByVal Equipment As String, ByVal JobCube As String, ByVal CompanyName As String, ByVal Title As String, ByVal Firstname As String, ByVal Surname As String, ByVal Position As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Address3 As String, ByVal Address4 As String, ByVal Postcode As String, ByVal CountryID As System.Nullable(Of Integer), ByVal Zone As String, ByVal Telephone As String, ByVal Mobile As String, ByVal Fax As String, ByVal Email As String, ByVal DirectionNotes As String, ByVal BuildingType As String, ByVal Access As String, ByVal Parking As String, ByVal DCompanyName As String, ByVal DTitle As String, ByVal DFirstname As String, ByVal DSurname As String, ByVal DPosition As String, ByVal DAddress1 As String, ByVal DAddress2 As String, ByVal DAddress3 As String, ByVal DAddress4 As String, ByVal DPostcode As String, ByVal DCountryID As System.Nullable(Of Integer), ByVal DZone As String, ByVal DTelephone As String, ByVal DMobile As String, ByVal DFax As String, ByVal DEmail As String, ByVal DDirectionNotes As String, ByVal DBuildingType As String, ByVal DAccess As String, ByVal DParking As String, ByVal Terms As String, ByVal ShippingAgentID As System.Nullable(Of Integer), ByVal ShippingAgent As String, ByVal ShippingContact As String, ByVal ShippingAddress1 As String, ByVal ShippingAddress2 As String, ByVal ShippingAddress3 As String, ByVal ShippingAddress4 As String, ByVal ShippingPostcode As String, ByVal ShippingCountryID As System.Nullable(Of Integer), ByVal ShippingLocationID As String, ByVal ShippingTelephone As String, ByVal ShippingFax As String, ByVal ShippingEmail As String, ByVal ShippingLineID As System.Nullable(Of Integer), ByVal ShippingLine As String, ByVal ShippingLineContact As String, ByVal ShippingLineAddress1 As String, ByVal ShippingLineAddress2 As String, ByVal ShippingLineAddress3 As String, ByVal ShippingLineAddress4 As String, ByVal ShippingLinePostcode As String, ByVal ShippingLineCountryID As System.Nullable(Of Integer), ByVal ShippingLineLocationID As String, ByVal ShippingLineTelephone As String, ByVal ShippingLineFax As String, ByVal ShippingLineEmail As String, ByVal ShippingConID As System.Nullable(Of Integer), ByVal ShippingCon As String, ByVal ShippingConContact As String, ByVal ShippingConAddress1 As String, ByVal ShippingConAddress2 As String, ByVal ShippingConAddress3 As String, ByVal ShippingConAddress4 As String, ByVal ShippingConPostcode As String, ByVal ShippingConCountryID As System.Nullable(Of Integer), ByVal ShippingConLocationID As String, ByVal ShippingConTelephone As String, ByVal ShippingConFax As String, ByVal ShippingConEmail As String, ByVal ShippingAgentDestID As System.Nullable(Of Integer), ByVal ShippingAgentDest As String, ByVal ShippingContactDest As String, ByVal ShippingDestAddress1 As String, ByVal ShippingDestAddress2 As String, ByVal ShippingDestAddress3 As String, ByVal ShippingDestAddress4 As String, ByVal ShippingDestPostcode As String, ByVal ShippingDestCountryID As System.Nullable(Of Integer), ByVal ShippingDestLocationID As String, ByVal ShippingTelephoneDest As String, ByVal ShippingFaxDest As String, ByVal ShippingEmailDest As String, ByVal ShippingType As String, ByVal VesselNo As String, ByVal Vessel As String, ByVal VesselVoyageNo As String, ByVal BookingRef As String, ByVal ACNID As String, ByVal BillOfLading As String, ByVal LoadingDate As System.Nullable(Of Date), ByVal PortDepartureCode As String, ByVal PortDeparture As String, ByVal PortArrivalCode As String, ByVal PortArrival As String, ByVal PortDischargeCode As String, ByVal PortDischarge As String, ByVal EstDateDepart As System.Nullable(Of Date), ByVal EstDateArrival As System.Nullable(Of Date), ByVal NetVolumeFt As System.Nullable(Of Decimal), ByVal NetVolumeM As System.Nullable(Of Decimal), ByVal GrossVolumeFt As System.Nullable(Of Decimal), ByVal GrossVolumeM As System.Nullable(Of Decimal), ByVal ChargeableVolumeFt As System.Nullable(Of Decimal), ByVal ChargeableVolumeM As System.Nullable(Of Decimal), ByVal NetWeight As System.Nullable(Of Decimal), ByVal NetWeightLBS As System.Nullable(Of Decimal), ByVal TareWeight As System.Nullable(Of Decimal), ByVal TareWeightLBS As System.Nullable(Of Decimal), ByVal GrossWeight As System.Nullable(Of Decimal), ByVal GrossWeightLBS As System.Nullable(Of Decimal), ByVal VolumetricWeight As System.Nullable(Of Decimal), ByVal VolumetricWeightLBS As System.Nullable(Of Decimal), ByVal ChargeableWeight As System.Nullable(Of Decimal), ByVal ChargeableWeightLBS As System.Nullable(Of Decimal), ByVal ShippingContainerNo As String, ByVal ShippingContainerTime As System.Nullable(Of Date), ByVal ContainerSealNo As String, ByVal ContainerISOType As String, ByVal ContainerMode As String, ByVal GroupageNo As String, ByVal AgentFaxedDate As System.Nullable(Of Date), ByVal AgentInstructedDate As System.Nullable(Of Date), ByVal AgentCourieredDate As System.Nullable(Of Date), ByVal NumberPieces As System.Nullable(Of Integer), ByVal NumberCases As System.Nullable(Of Integer), ByVal PackUnits As String, ByVal HouseBillNo As String, ByVal MasterHouseBillNo As String, ByVal OceanBillNo As String, ByVal MAWBNo As String, ByVal HAWBNo As String, ByVal C3FormSent As System.Nullable(Of Date), ByVal Duty As System.Nullable(Of Decimal), ByVal ClearedDate As System.Nullable(Of Date), ByVal ClearedReferenceNo As String, ByVal DutyInvoiceTo As String, ByVal InsuredValue As System.Nullable(Of Decimal), ByVal DeliveryToStoreDate As System.Nullable(Of Date), ByVal DeliveryToClientDate As System.Nullable(Of Date), ByVal QuarantineFumigation As System.Nullable(Of Boolean), ByVal QuarantinePerishable As System.Nullable(Of Boolean), ByVal QuarantineFlammable As System.Nullable(Of Boolean), ByVal QuarantinePersonalEffects As System.Nullable(Of Boolean), ByVal QuarantineHazardous As System.Nullable(Of Boolean), ByVal QuarantineTimber As System.Nullable(Of Boolean), ByVal QuarantineClearedDate As System.Nullable(Of Date), ByVal AirwaybillPrepaidWT As System.Nullable(Of Boolean), ByVal AirwaybillPrepaidOther As System.Nullable(Of Boolean), ByVal CustomsRegNo As String, ByVal AirwaybillNotes1 As String, ByVal AirwaybillNotes2 As String, ByVal IATARate As String, ByVal ClientPassportNumber As String, ByVal ClientPassportCode As String, ByVal ClientPassportAuthority As String, ByVal ClientPassportNationality As String, ByVal ClientPassportFirstnames As String, ByVal ClientPassportSurname As String, ByVal ClientPassportDateOfBirth As System.Nullable(Of Date), ByVal ClientPassportPlaceOfBirth As String, ByVal ClientPassportIssueDate As System.Nullable(Of Date), ByVal ClientPassportExpiryDate As System.Nullable(Of Date), ByVal ActualArrivalDate As System.Nullable(Of Date), ByVal ContainerClearedToWarehouseDate As System.Nullable(Of Date), ByVal DeliveryDateOffered As System.Nullable(Of Date), ByVal DeliveryDateAgreed As System.Nullable(Of Date), ByVal CustomsFormReceived As System.Nullable(Of Boolean), ByVal CustomsFormReceivedDate As System.Nullable(Of Date), ByVal ShipmentMovedToStore As System.Nullable(Of Boolean), ByVal ShipmentMovedToStoreDate As System.Nullable(Of Date), ByVal NESCertificateNumber As String, ByVal FlightTransferDate As System.Nullable(Of Date), ByVal FlightTransferNo As String, ByVal CustomsExceptions As String, ByVal OriginDeliveryToStoreDate As System.Nullable(Of Date), ByVal OriginCutOffDate As System.Nullable(Of Date), ByVal ArrivalAtTerminalDate As System.Nullable(Of Date))
            ' Runs Object's constructor before any field is assigned.
            MyBase.New
            ' Each parameter has the same name as a field, so inside this constructor the bare
            ' name means the parameter, and the Me. prefix is what reaches the field. Without it
            ' the line would assign the parameter to itself and leave the field at its default.
            Me.MoverIDOrigin = MoverIDOrigin
            ' Plain assignment with no validation, so a Nothing argument leaves the field with no
            ' value.
            Me.JobIDOrigin = JobIDOrigin
            Me.MoverIDConsolidation = MoverIDConsolidation
            Me.JobIDConsolidation = JobIDConsolidation
            Me.MoverIDTransit = MoverIDTransit
            Me.JobIDTransit = JobIDTransit
            Me.MoverIDDestination = MoverIDDestination
            Me.JobIDDestination = JobIDDestination
            ' Stores the Integer or Nothing as given; no check against known job types.
            Me.JobTypeID = JobTypeID
            ' String references are stored as given. String is immutable in .NET, so the caller
            ' cannot later alter the text held here.
            Me.JobRefID = JobRefID
            Me.ClientID = ClientID
            ' Nullable(Of Date) is a value type, so this copies the value, and a later change to
            ' the caller's variable does not affect the field.
            Me.EntryDate = EntryDate
            Me.SpecialInstructions = SpecialInstructions
            Me.Equipment = Equipment
            Me.JobCube = JobCube
            ' Start of the first contact block's assignments, which follow Orders 15 to 34 in
            ' sequence.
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
            ' Nothing stays Nothing here; it is not replaced with 0.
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
            ' The D block assignments follow the same order as the first block's, Orders 35 to 54.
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
            ' Copies the Nullable value; Nothing stays nil on the wire.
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
            ' Order 55, assigned between the D block and the shipping parties.
            Me.Terms = Terms
            ' Start of the four shipping party blocks; each is assigned in Order sequence, 13
            ' fields per block.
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
            ' ShippingLine block assignments, Orders 69 to 81.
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
            ' ShippingCon block assignments, Orders 82 to 94.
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
            ' Destination agent block assignments, Orders 95 to 107, using the mixed Dest
            ' spellings exactly as declared.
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
            ' Vessel, booking and port text follows, Orders 108 to 121; each value is stored as
            ' passed.
            Me.ShippingType = ShippingType
            Me.VesselNo = VesselNo
            Me.Vessel = Vessel
            Me.VesselVoyageNo = VesselVoyageNo
            Me.BookingRef = BookingRef
            Me.ACNID = ACNID
            Me.BillOfLading = BillOfLading
            Me.LoadingDate = LoadingDate
            Me.PortDepartureCode = PortDepartureCode
            Me.PortDeparture = PortDeparture
            Me.PortArrivalCode = PortArrivalCode
            Me.PortArrival = PortArrival
            Me.PortDischargeCode = PortDischargeCode
            Me.PortDischarge = PortDischarge
            ' Dates are copied as values, so their Kind is kept as the caller set it.
            Me.EstDateDepart = EstDateDepart
            Me.EstDateArrival = EstDateArrival
            ' Each Decimal is stored exactly as passed. No value is computed from its Ft, M or LBS
            ' partner, so a pair stays consistent only if the caller passes consistent arguments.
            Me.NetVolumeFt = NetVolumeFt
            Me.NetVolumeM = NetVolumeM
            Me.GrossVolumeFt = GrossVolumeFt
            Me.GrossVolumeM = GrossVolumeM
            Me.ChargeableVolumeFt = ChargeableVolumeFt
            Me.ChargeableVolumeM = ChargeableVolumeM
            ' Weights are copied one by one; net, tare and gross are not cross-checked.
            Me.NetWeight = NetWeight
            Me.NetWeightLBS = NetWeightLBS
            Me.TareWeight = TareWeight
            Me.TareWeightLBS = TareWeightLBS
            Me.GrossWeight = GrossWeight
            Me.GrossWeightLBS = GrossWeightLBS
            Me.VolumetricWeight = VolumetricWeight
            Me.VolumetricWeightLBS = VolumetricWeightLBS
            Me.ChargeableWeight = ChargeableWeight
            Me.ChargeableWeightLBS = ChargeableWeightLBS
            ' Container and groupage details, Orders 140 to 145.
            Me.ShippingContainerNo = ShippingContainerNo
            Me.ShippingContainerTime = ShippingContainerTime
            Me.ContainerSealNo = ContainerSealNo
            Me.ContainerISOType = ContainerISOType
            Me.ContainerMode = ContainerMode
            Me.GroupageNo = GroupageNo
            Me.AgentFaxedDate = AgentFaxedDate
            Me.AgentInstructedDate = AgentInstructedDate
            Me.AgentCourieredDate = AgentCourieredDate
            ' Counts are stored without a range check, so a negative number passes through.
            Me.NumberPieces = NumberPieces
            Me.NumberCases = NumberCases
            Me.PackUnits = PackUnits
            ' Bill numbers are stored as independent strings.
            Me.HouseBillNo = HouseBillNo
            Me.MasterHouseBillNo = MasterHouseBillNo
            Me.OceanBillNo = OceanBillNo
            Me.MAWBNo = MAWBNo
            Me.HAWBNo = HAWBNo
            Me.C3FormSent = C3FormSent
            ' Copies the Decimal or Nothing; no currency or rounding is applied.
            Me.Duty = Duty
            Me.ClearedDate = ClearedDate
            Me.ClearedReferenceNo = ClearedReferenceNo
            Me.DutyInvoiceTo = DutyInvoiceTo
            Me.InsuredValue = InsuredValue
            Me.DeliveryToStoreDate = DeliveryToStoreDate
            Me.DeliveryToClientDate = DeliveryToClientDate
            ' A Nothing argument stays Nothing; it is not coerced to False, so the three-state
            ' meaning survives.
            Me.QuarantineFumigation = QuarantineFumigation
            Me.QuarantinePerishable = QuarantinePerishable
            Me.QuarantineFlammable = QuarantineFlammable
            Me.QuarantinePersonalEffects = QuarantinePersonalEffects
            Me.QuarantineHazardous = QuarantineHazardous
            Me.QuarantineTimber = QuarantineTimber
            Me.QuarantineClearedDate = QuarantineClearedDate
            ' The airway bill flags are stored as three-state values, like the quarantine flags.
            Me.AirwaybillPrepaidWT = AirwaybillPrepaidWT
            Me.AirwaybillPrepaidOther = AirwaybillPrepaidOther
            Me.CustomsRegNo = CustomsRegNo
            Me.AirwaybillNotes1 = AirwaybillNotes1
            Me.AirwaybillNotes2 = AirwaybillNotes2
            Me.IATARate = IATARate
            ' Passport details are stored as given, without date ordering checks.
            Me.ClientPassportNumber = ClientPassportNumber
            Me.ClientPassportCode = ClientPassportCode
            Me.ClientPassportAuthority = ClientPassportAuthority
            Me.ClientPassportNationality = ClientPassportNationality
            Me.ClientPassportFirstnames = ClientPassportFirstnames
            Me.ClientPassportSurname = ClientPassportSurname
            Me.ClientPassportDateOfBirth = ClientPassportDateOfBirth
            Me.ClientPassportPlaceOfBirth = ClientPassportPlaceOfBirth
            Me.ClientPassportIssueDate = ClientPassportIssueDate
            Me.ClientPassportExpiryDate = ClientPassportExpiryDate
            Me.ActualArrivalDate = ActualArrivalDate
            Me.ContainerClearedToWarehouseDate = ContainerClearedToWarehouseDate
            Me.DeliveryDateOffered = DeliveryDateOffered
            Me.DeliveryDateAgreed = DeliveryDateAgreed
            ' The Boolean and its date are assigned separately, so any combination of the two is
            ' kept.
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
            ' Final assignment, matching Order 202. After this line every field holds exactly its
            ' argument.
            Me.ArrivalAtTerminalDate = ArrivalAtTerminalDate
        End Sub
    End Class
    
End Namespace
