Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace DrareNexLiveServer
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="JobSyncUpdateByOriginAgent", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class JobSyncUpdateByOriginAgentRequest
        
        ''' <summary>
        ''' Order:=0 puts this element first inside the wrapper, because WCF writes body members in
        ''' ascending Order. Inserting a field or renumbering changes the element sequence, so both
        ''' ends must agree on each name, namespace and position. IsNullable:=True matters when
        ''' XmlSerializer formats the message: a field left as Nothing is then written as an empty
        ''' element marked xsi:nil="true" rather than dropped. For example, MoverIDOrigin = Nothing
        ''' gives &lt;MoverIDOrigin xsi:nil="true"/&gt;, while MoverIDOrigin = 42 gives
        ''' &lt;MoverIDOrigin&gt;42&lt;/MoverIDOrigin&gt;.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public MoverIDOrigin As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Nothing here ties this to MoverIDOrigin. A job id can be sent with no mover id or the
        ''' reverse, so any check that both are present must be made by the sender or the receiver.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public JobIDOrigin As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Independent of MoverIDOrigin: the class neither copies one into the other nor compares
        ''' them, so whether the two hold the same value is up to the caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public MoverIDConsolidation As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Nothing is distinct from 0 here. Nothing goes out as a nil element, while 0 is sent as
        ''' the number 0, so a receiver can tell an unsupplied id from a real zero.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public JobTypeID As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Unlike the Nullable fields, the String members carry no XmlElementAttribute. Under
        ''' XmlSerializer, a Nothing string is therefore left out of the message altogether instead
        ''' of being sent as nil: JobRefID = Nothing emits no JobRefID element, while JobRefID = ""
        ''' still emits an empty one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)> _
        Public JobRefID As String
        
        ''' <summary>
        ''' Same nil behaviour as the other Nullable(Of Integer) ids; no lookup or range check
        ''' happens in this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public ClientID As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' When set, the Date is written in xs:dateTime text form, including its time part. Nothing
        ''' goes out as nil, so no placeholder such as Date.MinValue is needed to mean that no date
        ''' is known.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public EntryDate As System.Nullable(Of Date)
        
        ''' <summary>
        ''' This class sets no length limit and does no trimming, so the text reaches the wire
        ''' exactly as assigned, with XML special characters such as &lt; and &amp; escaped by the
        ''' serializer.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)> _
        Public SpecialInstructions As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)> _
        Public Equipment As String
        
        ''' <summary>
        ''' Declared String, unlike the Decimal volume fields at Orders 78 to 83. The class neither
        ''' parses it nor relates it to them, so the two can disagree.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)> _
        Public JobCube As String
        
        ''' <summary>
        ''' Orders 10 to 29 hold one contact-and-address block: names, four free address lines,
        ''' postcode, a numeric CountryID, zone, phone numbers, email and site notes. The D-prefixed
        ''' fields at Orders 30 to 49 repeat the same twenty items in the same sequence, each at its
        ''' counterpart's Order plus 20; for example, CountryID is 20 and DCountryID is 40. A change
        ''' to one block usually calls for the matching change in the other and in the constructor
        ''' parameter list.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10)> _
        Public CompanyName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11)> _
        Public Title As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12)> _
        Public Firstname As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=13)> _
        Public Surname As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=14)> _
        Public Position As String
        
        ''' <summary>
        ''' The address is split into four free lines plus Postcode, and nothing enforces which line
        ''' holds what. Unused lines can stay Nothing, in which case XmlSerializer omits them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=15)> _
        Public Address1 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=16)> _
        Public Address2 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=17)> _
        Public Address3 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=18)> _
        Public Address4 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=19)> _
        Public Postcode As String
        
        ''' <summary>
        ''' Country is sent as a numeric id, not as text, and it is the only nillable member of the
        ''' address block. It may be Nothing while the address lines are filled, or the reverse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=20), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public CountryID As System.Nullable(Of Integer)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=21)> _
        Public Zone As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=22)> _
        Public Telephone As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=23)> _
        Public Mobile As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=24)> _
        Public Fax As String
        
        ''' <summary>
        ''' Plain text with no format check here, so a malformed address travels unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=25)> _
        Public Email As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=26)> _
        Public DirectionNotes As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=27)> _
        Public BuildingType As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=28)> _
        Public Access As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=29)> _
        Public Parking As String
        
        ''' <summary>
        ''' First member of the D-prefixed block. The Order numbering restarts the same field
        ''' sequence as the block starting at CompanyName, offset by 20.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=30)> _
        Public DCompanyName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=31)> _
        Public DTitle As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=32)> _
        Public DFirstname As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=33)> _
        Public DSurname As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=34)> _
        Public DPosition As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=35)> _
        Public DAddress1 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=36)> _
        Public DAddress2 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=37)> _
        Public DAddress3 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=38)> _
        Public DAddress4 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=39)> _
        Public DPostcode As String
        
        ''' <summary>
        ''' Mirrors CountryID at Order 20, but setting one never sets the other; each must be
        ''' assigned on its own.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=40), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public DCountryID As System.Nullable(Of Integer)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=41)> _
        Public DZone As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=42)> _
        Public DTelephone As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=43)> _
        Public DMobile As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=44)> _
        Public DFax As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=45)> _
        Public DEmail As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=46)> _
        Public DDirectionNotes As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=47)> _
        Public DBuildingType As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=48)> _
        Public DAccess As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=49)> _
        Public DParking As String
        
        ''' <summary>
        ''' A single free-text member that sits between the two address blocks and the two shipping
        ''' blocks in the element sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=50)> _
        Public Terms As String
        
        ''' <summary>
        ''' Orders 51 to 63 describe a shipping party: numeric id, name, contact, four address
        ''' lines, postcode, country id, a string location id, telephone, fax and email. The
        ''' ShippingCon fields at Orders 64 to 76 repeat that layout, each at its counterpart's
        ''' Order plus 13; for example, ShippingCountryID is 59 and ShippingConCountryID is 72. The
        ''' id and the descriptive text are separate members with no link kept between them, so an
        ''' id can be sent with no name, or a name with no id.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=51), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public ShippingAgentID As System.Nullable(Of Integer)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=52)> _
        Public ShippingAgent As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=53)> _
        Public ShippingContact As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=54)> _
        Public ShippingAddress1 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=55)> _
        Public ShippingAddress2 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=56)> _
        Public ShippingAddress3 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=57)> _
        Public ShippingAddress4 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=58)> _
        Public ShippingPostcode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=59), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public ShippingCountryID As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Declared String, unlike the Nullable(Of Integer) ids around it. Under XmlSerializer it
        ''' is omitted rather than sent as nil when Nothing, and any text, numeric or not, passes
        ''' through unchecked.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=60)> _
        Public ShippingLocationID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=61)> _
        Public ShippingTelephone As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=62)> _
        Public ShippingFax As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=63)> _
        Public ShippingEmail As String
        
        ''' <summary>
        ''' First member of the ShippingCon block. Like the shipping agent block, it has no Mobile
        ''' member, unlike the two contact blocks.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=64), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public ShippingConID As System.Nullable(Of Integer)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=65)> _
        Public ShippingCon As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=66)> _
        Public ShippingConContact As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=67)> _
        Public ShippingConAddress1 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=68)> _
        Public ShippingConAddress2 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=69)> _
        Public ShippingConAddress3 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=70)> _
        Public ShippingConAddress4 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=71)> _
        Public ShippingConPostcode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=72), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public ShippingConCountryID As System.Nullable(Of Integer)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=73)> _
        Public ShippingConLocationID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=74)> _
        Public ShippingConTelephone As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=75)> _
        Public ShippingConFax As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=76)> _
        Public ShippingConEmail As String
        
        ''' <summary>
        ''' Free text; no list of allowed values is enforced in this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=77)> _
        Public ShippingType As String
        
        ''' <summary>
        ''' Orders 78 to 83 carry each volume twice, once in a field ending Ft and once in a field
        ''' ending M. The class performs no conversion between them, so each pair is set
        ''' independently and can disagree. A caller who fills only NetVolumeM leaves NetVolumeFt as
        ''' Nothing, which is sent as nil. Decimal keeps the value exact in the XML text; for
        ''' example, 12.5 is written as 12.5 with no binary rounding.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=78), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public NetVolumeFt As System.Nullable(Of Decimal)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=79), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public NetVolumeM As System.Nullable(Of Decimal)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=80), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public GrossVolumeFt As System.Nullable(Of Decimal)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=81), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public GrossVolumeM As System.Nullable(Of Decimal)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=82), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public ChargeableVolumeFt As System.Nullable(Of Decimal)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=83), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public ChargeableVolumeM As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Weights follow the same pairing at Orders 84 to 93: a plain field and an LBS field for
        ''' each of net, tare, gross, volumetric and chargeable weight. None is derived from another
        ''' here; for instance, GrossWeight is not computed from NetWeight plus TareWeight, so a
        ''' sender wanting that sum must compute it before assigning.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=84), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public NetWeight As System.Nullable(Of Decimal)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=85), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public NetWeightLBS As System.Nullable(Of Decimal)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=86), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public TareWeight As System.Nullable(Of Decimal)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=87), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public TareWeightLBS As System.Nullable(Of Decimal)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=88), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public GrossWeight As System.Nullable(Of Decimal)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=89), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public GrossWeightLBS As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Not calculated from the volume fields. Like every weight member, it holds whatever the
        ''' caller assigns.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=90), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public VolumetricWeight As System.Nullable(Of Decimal)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=91), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public VolumetricWeightLBS As System.Nullable(Of Decimal)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=92), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public ChargeableWeight As System.Nullable(Of Decimal)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=93), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public ChargeableWeightLBS As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' The three agent dates at Orders 94 to 96 are independent Nullable(Of Date) values. The
        ''' class does not check that they fall in any sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=94), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public AgentFaxedDate As System.Nullable(Of Date)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=95), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public AgentInstructedDate As System.Nullable(Of Date)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=96), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public AgentCourieredDate As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Counts are Nullable(Of Integer). Negative values are not rejected by this class, and
        ''' Nothing is sent as nil rather than as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=97), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public NumberPieces As System.Nullable(Of Integer)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=98), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public NumberCases As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' A String, so under XmlSerializer it is omitted when Nothing, while the Integer counts
        ''' before it become nil elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=99)> _
        Public PackUnits As String
        
        ''' <summary>
        ''' Typed Nullable(Of Date), so it carries a date value rather than a flag; Nothing goes out
        ''' as nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=100), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public C3FormSent As System.Nullable(Of Date)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=101)> _
        Public DutyInvoiceTo As String
        
        ''' <summary>
        ''' Decimal keeps the amount exact. No currency member exists in this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=102), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public InsuredValue As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' The six Quarantine flags at Orders 103 to 108 are Nullable(Of Boolean), giving three
        ''' states: True, False, and Nothing, which is sent as nil. A receiver can thus tell an
        ''' explicit False from an unanswered flag, and converting to plain Boolean anywhere along
        ''' the way would collapse those two. The flags are independent; none implies or clears
        ''' another.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=103), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public QuarantineFumigation As System.Nullable(Of Boolean)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=104), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public QuarantinePerishable As System.Nullable(Of Boolean)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=105), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public QuarantineFlammable As System.Nullable(Of Boolean)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=106), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public QuarantinePersonalEffects As System.Nullable(Of Boolean)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=107), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public QuarantineHazardous As System.Nullable(Of Boolean)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=108), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public QuarantineTimber As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Orders 109 to 118 form a passport record: text for number, code, authority, nationality,
        ''' names and place of birth, and Nullable dates for birth, issue and expiry. No check ties
        ''' them together, such as issue before expiry; each member is sent exactly as assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=109)> _
        Public ClientPassportNumber As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=110)> _
        Public ClientPassportCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=111)> _
        Public ClientPassportAuthority As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=112)> _
        Public ClientPassportNationality As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=113)> _
        Public ClientPassportFirstnames As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=114)> _
        Public ClientPassportSurname As String
        
        ''' <summary>
        ''' Date values include a time part, so a birth date assigned with a non-midnight time is
        ''' sent with that time.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=115), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public ClientPassportDateOfBirth As System.Nullable(Of Date)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=116)> _
        Public ClientPassportPlaceOfBirth As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=117), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public ClientPassportIssueDate As System.Nullable(Of Date)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=118), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public ClientPassportExpiryDate As System.Nullable(Of Date)
        
        ''' <summary>
        ''' The flag and its date are separate members. The message can therefore say True with no
        ''' date, or give a date while the flag is False or Nothing; nothing here keeps them
        ''' consistent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=119), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public CustomsFormReceived As System.Nullable(Of Boolean)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=120), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public CustomsFormReceivedDate As System.Nullable(Of Date)
        
        ''' <summary>
        ''' This and the next two dates are independent values with no ordering check between them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=121), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public OriginDeliveryToStoreDate As System.Nullable(Of Date)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=122), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public OriginCutOffDate As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Order 123 makes this the last body element. A field appended after it needs Order 124,
        ''' plus a matching constructor parameter and assignment.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=123), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public ArrivalAtTerminalDate As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Leaves every field at its default, Nothing, for each String and each Nullable value. A
        ''' message sent straight from this state carries nil elements for the Nullable fields and,
        ''' under XmlSerializer, no elements for the strings. Callers that set only a few fields use
        ''' this form and assign the rest by name.
        ''' </summary>
        Public Sub New()
            ' The class adds no initialization of its own after base construction, so no field
            ' starts with a value other than Nothing.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes one parameter per field, 124 in all, in the same sequence as the Order values 0 to
        ''' 123, so arguments are positional. Swapping two neighbouring parameters of the same type,
        ''' such as NetVolumeFt and NetVolumeM, compiles without error and sends each value in the
        ''' other's element; named arguments such as NetVolumeM:=... avoid that mix-up. Values are
        ''' stored as given, with no validation, trimming or conversion.
        ''' </summary>
        Public Sub New(ByVal MoverIDOrigin As System.Nullable(Of Integer), ByVal JobIDOrigin As System.Nullable(Of Integer), ByVal MoverIDConsolidation As System.Nullable(Of Integer), ByVal JobTypeID As System.Nullable(Of Integer), ByVal JobRefID As String, ByVal ClientID As System.Nullable(Of Integer), ByVal EntryDate As System.Nullable(Of Date), ByVal SpecialInstructions As String, ByVal Equipment As String, ByVal JobCube As String, ByVal CompanyName As String, ByVal Title As String, ByVal Firstname As String, ByVal Surname As String, ByVal Position As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Address3 As String, ByVal Address4 As String, ByVal Postcode As String, ByVal CountryID As System.Nullable(Of Integer), ByVal Zone As String, ByVal Telephone As String, ByVal Mobile As String, ByVal Fax As String, ByVal Email As String, ByVal DirectionNotes As String, ByVal BuildingType As String, ByVal Access As String, ByVal Parking As String, ByVal DCompanyName As String, ByVal DTitle As String, ByVal DFirstname As String, ByVal DSurname As String, ByVal DPosition As String, ByVal DAddress1 As String, ByVal DAddress2 As String, ByVal DAddress3 As String, ByVal DAddress4 As String, ByVal DPostcode As String, ByVal DCountryID As System.Nullable(Of Integer), ByVal DZone As String, ByVal DTelephone As String, ByVal DMobile As String, ByVal DFax As String, ByVal DEmail As String, ByVal DDirectionNotes As String, ByVal DBuildingType As String, ByVal DAccess As String, ByVal DParking As String, ByVal Terms As String, ByVal ShippingAgentID As System.Nullable(Of Integer), ByVal ShippingAgent As String, ByVal ShippingContact As String, ByVal ShippingAddress1 As String, ByVal ShippingAddress2 As String, ByVal ShippingAddress3 As String, ByVal ShippingAddress4 As String, ByVal ShippingPostcode As String, ByVal ShippingCountryID As System.Nullable(Of Integer), ByVal ShippingLocationID As String, ByVal ShippingTelephone As String, ByVal ShippingFax As String, ByVal ShippingEmail As String, ByVal ShippingConID As System.Nullable(Of Integer), ByVal ShippingCon As String, ByVal ShippingConContact As String, ByVal ShippingConAddress1 As String, ByVal ShippingConAddress2 As String, ByVal ShippingConAddress3 As String, ByVal ShippingConAddress4 As String, ByVal ShippingConPostcode As String, ByVal ShippingConCountryID As System.Nullable(Of Integer), ByVal ShippingConLocationID As String, ByVal ShippingConTelephone As String, ByVal ShippingConFax As String, ByVal ShippingConEmail As String, ByVal ShippingType As String, ByVal NetVolumeFt As System.Nullable(Of Decimal), ByVal NetVolumeM As System.Nullable(Of Decimal), ByVal GrossVolumeFt As System.Nullable(Of Decimal), ByVal GrossVolumeM As System.Nullable(Of Decimal), ByVal ChargeableVolumeFt As System.Nullable(Of Decimal), ByVal ChargeableVolumeM As System.Nullable(Of Decimal), ByVal NetWeight As System.Nullable(Of Decimal), ByVal NetWeightLBS As System.Nullable(Of Decimal), ByVal TareWeight As System.Nullable(Of Decimal), ByVal TareWeightLBS As System.Nullable(Of Decimal), ByVal GrossWeight As System.Nullable(Of Decimal), ByVal GrossWeightLBS As System.Nullable(Of Decimal), ByVal VolumetricWeight As System.Nullable(Of Decimal), ByVal VolumetricWeightLBS As System.Nullable(Of Decimal), ByVal ChargeableWeight As System.Nullable(Of Decimal), ByVal ChargeableWeightLBS As System.Nullable(Of Decimal), ByVal AgentFaxedDate As System.Nullable(Of Date), ByVal AgentInstructedDate As System.Nullable(Of Date), ByVal AgentCourieredDate As System.Nullable(Of Date), ByVal NumberPieces As System.Nullable(Of Integer), ByVal NumberCases As System.Nullable(Of Integer), ByVal PackUnits As String, ByVal C3FormSent As System.Nullable(Of Date), ByVal DutyInvoiceTo As String, ByVal InsuredValue As System.Nullable(Of Decimal), ByVal QuarantineFumigation As System.Nullable(Of Boolean), ByVal QuarantinePerishable As System.Nullable(Of Boolean), ByVal QuarantineFlammable As System.Nullable(Of Boolean), ByVal QuarantinePersonalEffects As System.Nullable(Of Boolean), ByVal QuarantineHazardous As System.Nullable(Of Boolean), ByVal QuarantineTimber As System.Nullable(Of Boolean), ByVal ClientPassportNumber As String, ByVal ClientPassportCode As String, ByVal ClientPassportAuthority As String, ByVal ClientPassportNationality As String, ByVal ClientPassportFirstnames As String, ByVal ClientPassportSurname As String, ByVal ClientPassportDateOfBirth As System.Nullable(Of Date), ByVal ClientPassportPlaceOfBirth As String, ByVal ClientPassportIssueDate As System.Nullable(Of Date), ByVal ClientPassportExpiryDate As System.Nullable(Of Date), ByVal CustomsFormReceived As System.Nullable(Of Boolean), ByVal CustomsFormReceivedDate As System.Nullable(Of Date), ByVal OriginDeliveryToStoreDate As System.Nullable(Of Date), ByVal OriginCutOffDate As System.Nullable(Of Date), ByVal ArrivalAtTerminalDate As System.Nullable(Of Date))
            ' Base construction completes before any field is assigned.
            MyBase.New
            ' Each parameter has the same name as a field, so inside this constructor the bare
            ' name refers to the parameter and Me. is what selects the field. Written as
            ' MoverIDOrigin = MoverIDOrigin, the line would assign the parameter to itself and
            ' leave the field Nothing.
            Me.MoverIDOrigin = MoverIDOrigin
            Me.JobIDOrigin = JobIDOrigin
            Me.MoverIDConsolidation = MoverIDConsolidation
            Me.JobTypeID = JobTypeID
            ' Strings are stored by reference, but String is immutable, so the caller cannot later
            ' change the text this message holds through that reference.
            Me.JobRefID = JobRefID
            Me.ClientID = ClientID
            Me.EntryDate = EntryDate
            Me.SpecialInstructions = SpecialInstructions
            Me.Equipment = Equipment
            Me.JobCube = JobCube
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
            ' From here the D-prefixed parameters fill the block at Orders 30 to 49, in the same
            ' sequence as the block just assigned.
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
            ' Shipping agent block, Orders 51 to 63, followed by the ShippingCon block from Order
            ' 64, both copied member for member.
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
            Me.ShippingType = ShippingType
            ' Ft and M pairs, and below them plain and LBS weight pairs, are copied as independent
            ' arguments; neither value of a pair is computed from the other here.
            Me.NetVolumeFt = NetVolumeFt
            Me.NetVolumeM = NetVolumeM
            Me.GrossVolumeFt = GrossVolumeFt
            Me.GrossVolumeM = GrossVolumeM
            Me.ChargeableVolumeFt = ChargeableVolumeFt
            Me.ChargeableVolumeM = ChargeableVolumeM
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
            Me.AgentFaxedDate = AgentFaxedDate
            Me.AgentInstructedDate = AgentInstructedDate
            Me.AgentCourieredDate = AgentCourieredDate
            Me.NumberPieces = NumberPieces
            Me.NumberCases = NumberCases
            Me.PackUnits = PackUnits
            Me.C3FormSent = C3FormSent
            Me.DutyInvoiceTo = DutyInvoiceTo
            Me.InsuredValue = InsuredValue
            ' Nullable(Of Boolean) arguments are stored as passed, so Nothing stays Nothing and is
            ' not turned into False.
            Me.QuarantineFumigation = QuarantineFumigation
            Me.QuarantinePerishable = QuarantinePerishable
            Me.QuarantineFlammable = QuarantineFlammable
            Me.QuarantinePersonalEffects = QuarantinePersonalEffects
            Me.QuarantineHazardous = QuarantineHazardous
            Me.QuarantineTimber = QuarantineTimber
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
            Me.CustomsFormReceived = CustomsFormReceived
            Me.CustomsFormReceivedDate = CustomsFormReceivedDate
            Me.OriginDeliveryToStoreDate = OriginDeliveryToStoreDate
            Me.OriginCutOffDate = OriginCutOffDate
            ' The last assignment matches the last Order value, 123. A field added to the class
            ' without a parameter here can only be set after construction.
            Me.ArrivalAtTerminalDate = ArrivalAtTerminalDate
        End Sub
    End Class
    
End Namespace
