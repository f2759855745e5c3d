' Defines the typed request and response messages for a remote job-sync service. Each request
' class carries the values for one update as message body members, and each response class carries
' a single Integer result. A caller fills a request through its full constructor or field by
' field. The service stack then writes the fields in the sequence set by each Order value, inside
' a wrapper element named by the class's MessageContract attribute, and reads the reply back into
' the response's Integer field. The classes share no state and call nothing but their base
' constructor, so the wire names, namespaces and element order fixed by the attributes are their
' only rules.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization


Namespace DrareNexLiveServer
    
    ''' <summary>
    ''' The reply body is wrapped in an element whose name comes from WrapperName, not from the
    ''' class name, so the class can be renamed freely but changing that string breaks the exchange.
    ''' DebuggerStepThrough makes the debugger skip over these members, and the EditorBrowsable
    ''' setting keeps them out of default IntelliSense lists.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="JobSyncUpdateByOriginAgentResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class JobSyncUpdateByOriginAgentResponse
        
        ''' <summary>
        ''' Order 0 makes this the first and only element inside the wrapper. The element name
        ''' defaults to the field name. Being a plain Integer it can never be Nothing, so a reply
        ''' that omits the element leaves the field at its default 0, which cannot be told apart
        ''' from a real 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public JobSyncUpdateByOriginAgentResult As Integer
        
        ''' <summary>
        ''' Leaves the result at 0. A public parameterless constructor is what XmlSerializer needs
        ''' in order to create the object before filling it from the reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds a reply in one step. Me. is required because the parameter has the same name as
        ''' the field and shadows it; without Me. the line would assign the parameter to itself and
        ''' the field would stay 0.
        ''' </summary>
        Public Sub New(ByVal JobSyncUpdateByOriginAgentResult As Integer)
            MyBase.New
            Me.JobSyncUpdateByOriginAgentResult = JobSyncUpdateByOriginAgentResult
        End Sub
    End Class
    
    ''' <summary>
    ''' WrapperName here is the bare operation name with no Request suffix, while the matching
    ''' response wrappers add Response. The service matches on these element names, so editing
    ''' either string breaks the call even though the class names stay the same.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="JobSyncUpdateByConsolidatorAgent", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class JobSyncUpdateByConsolidatorAgentRequest
        
        ''' <summary>
        ''' Order values run from 0 to 62 without gaps across this request's 63 members, and they,
        ''' not declaration order, set the element sequence. IsNullable True makes XmlSerializer
        ''' write a Nothing value as an element marked xsi:nil instead of dropping it, so a request
        ''' with HasValue False still carries this element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public JobIDConsolidation As System.Nullable(Of Integer)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public MoverIDTransit As System.Nullable(Of Integer)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public MoverIDDestination As System.Nullable(Of Integer)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public ShippingLineID As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' String members have no IsNullable setting. Under XmlSerializer a Nothing string is
        ''' therefore left out of the message, while an empty string is sent as an empty element, so
        ''' the two reach the service differently.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public ShippingLine As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public ShippingLineContact As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public ShippingLineAddress1 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public ShippingLineAddress2 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public ShippingLineAddress3 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public ShippingLineAddress4 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10)>  _
        Public ShippingLinePostcode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public ShippingLineCountryID As System.Nullable(Of Integer)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12)>  _
        Public ShippingLineLocationID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=13)>  _
        Public ShippingLineTelephone As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=14)>  _
        Public ShippingLineFax As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=15)>  _
        Public ShippingLineEmail As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=16),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public ShippingAgentDestID As System.Nullable(Of Integer)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=17)>  _
        Public ShippingAgentDest As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=18)>  _
        Public ShippingContactDest As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=19)>  _
        Public ShippingDestAddress1 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=20)>  _
        Public ShippingDestAddress2 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=21)>  _
        Public ShippingDestAddress3 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=22)>  _
        Public ShippingDestAddress4 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=23)>  _
        Public ShippingDestPostcode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=24),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public ShippingDestCountryID As System.Nullable(Of Integer)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=25)>  _
        Public ShippingDestLocationID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=26)>  _
        Public ShippingTelephoneDest As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=27)>  _
        Public ShippingFaxDest As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=28)>  _
        Public ShippingEmailDest As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=29)>  _
        Public VesselNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=30)>  _
        Public Vessel As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=31)>  _
        Public VesselVoyageNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=32)>  _
        Public BookingRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=33)>  _
        Public ACNID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=34)>  _
        Public BillOfLading As String
        
        ''' <summary>
        ''' A Nothing date sends a nil element. A non-null value is written as an XML dateTime whose
        ''' text depends on the value's Kind (local, UTC or unspecified), so the same clock time can
        ''' be sent differently.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=35),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public LoadingDate As System.Nullable(Of Date)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=36)>  _
        Public PortDepartureCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=37)>  _
        Public PortDeparture As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=38)>  _
        Public PortArrivalCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=39)>  _
        Public PortArrival As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=40)>  _
        Public PortDischargeCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=41)>  _
        Public PortDischarge As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=42),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public EstDateDepart As System.Nullable(Of Date)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=43),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public EstDateArrival As System.Nullable(Of Date)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=44)>  _
        Public ShippingContainerNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=45),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public ShippingContainerTime As System.Nullable(Of Date)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=46)>  _
        Public ContainerSealNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=47)>  _
        Public ContainerISOType As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=48)>  _
        Public ContainerMode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=49)>  _
        Public GroupageNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=50)>  _
        Public HouseBillNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=51)>  _
        Public MasterHouseBillNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=52)>  _
        Public OceanBillNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=53)>  _
        Public MAWBNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=54)>  _
        Public HAWBNo As String
        
        ''' <summary>
        ''' The nullable Boolean keeps three states. Nothing sends a nil element, while False and
        ''' True send explicit values, so "not stated" stays distinct from False on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=55),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public AirwaybillPrepaidWT As System.Nullable(Of Boolean)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=56),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public AirwaybillPrepaidOther As System.Nullable(Of Boolean)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=57)>  _
        Public AirwaybillNotes1 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=58)>  _
        Public AirwaybillNotes2 As String
        
        ''' <summary>
        ''' Held as text rather than a number, so no numeric formatting or range check is applied;
        ''' whatever string is set is sent unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=59)>  _
        Public IATARate As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=60)>  _
        Public NESCertificateNumber As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=61),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public FlightTransferDate As System.Nullable(Of Date)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=62)>  _
        Public FlightTransferNo As String
        
        ''' <summary>
        ''' Leaves every member at Nothing. An unfilled request therefore serializes each nullable
        ''' member as a nil element and omits every string.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the same sequence as the Order values, so positional arguments must be
        ''' supplied in exactly that order. Many neighbours share a type, such as the four
        ''' ShippingLineAddress strings or the three Nullable(Of Date) values around the ports. A
        ''' swapped pair compiles without complaint and sends each value under the other's element,
        ''' which named arguments avoid.
        ''' </summary>
        Public Sub New( _
                    ByVal JobIDConsolidation As System.Nullable(Of Integer),  _
                    ByVal MoverIDTransit As System.Nullable(Of Integer),  _
                    ByVal MoverIDDestination As System.Nullable(Of Integer),  _
                    ByVal ShippingLineID As System.Nullable(Of Integer),  _
                    ByVal ShippingLine As String,  _
                    ByVal ShippingLineContact As String,  _
                    ByVal ShippingLineAddress1 As String,  _
                    ByVal ShippingLineAddress2 As String,  _
                    ByVal ShippingLineAddress3 As String,  _
                    ByVal ShippingLineAddress4 As String,  _
                    ByVal ShippingLinePostcode As String,  _
                    ByVal ShippingLineCountryID As System.Nullable(Of Integer),  _
                    ByVal ShippingLineLocationID As String,  _
                    ByVal ShippingLineTelephone As String,  _
                    ByVal ShippingLineFax As String,  _
                    ByVal ShippingLineEmail As String,  _
                    ByVal ShippingAgentDestID As System.Nullable(Of Integer),  _
                    ByVal ShippingAgentDest As String,  _
                    ByVal ShippingContactDest As String,  _
                    ByVal ShippingDestAddress1 As String,  _
                    ByVal ShippingDestAddress2 As String,  _
                    ByVal ShippingDestAddress3 As String,  _
                    ByVal ShippingDestAddress4 As String,  _
                    ByVal ShippingDestPostcode As String,  _
                    ByVal ShippingDestCountryID As System.Nullable(Of Integer),  _
                    ByVal ShippingDestLocationID As String,  _
                    ByVal ShippingTelephoneDest As String,  _
                    ByVal ShippingFaxDest As String,  _
                    ByVal ShippingEmailDest As String,  _
                    ByVal VesselNo As String,  _
                    ByVal Vessel As String,  _
                    ByVal VesselVoyageNo As String,  _
                    ByVal BookingRef As String,  _
                    ByVal ACNID As String,  _
                    ByVal BillOfLading As String,  _
                    ByVal LoadingDate As System.Nullable(Of Date),  _
                    ByVal PortDepartureCode As String,  _
                    ByVal PortDeparture As String,  _
                    ByVal PortArrivalCode As String,  _
                    ByVal PortArrival As String,  _
                    ByVal PortDischargeCode As String,  _
                    ByVal PortDischarge As String,  _
                    ByVal EstDateDepart As System.Nullable(Of Date),  _
                    ByVal EstDateArrival As System.Nullable(Of Date),  _
                    ByVal ShippingContainerNo As String,  _
                    ByVal ShippingContainerTime As System.Nullable(Of Date),  _
                    ByVal ContainerSealNo As String,  _
                    ByVal ContainerISOType As String,  _
                    ByVal ContainerMode As String,  _
                    ByVal GroupageNo As String,  _
                    ByVal HouseBillNo As String,  _
                    ByVal MasterHouseBillNo As String,  _
                    ByVal OceanBillNo As String,  _
                    ByVal MAWBNo As String,  _
                    ByVal HAWBNo As String,  _
                    ByVal AirwaybillPrepaidWT As System.Nullable(Of Boolean),  _
                    ByVal AirwaybillPrepaidOther As System.Nullable(Of Boolean),  _
                    ByVal AirwaybillNotes1 As String,  _
                    ByVal AirwaybillNotes2 As String,  _
                    ByVal IATARate As String,  _
                    ByVal NESCertificateNumber As String,  _
                    ByVal FlightTransferDate As System.Nullable(Of Date),  _
                    ByVal FlightTransferNo As String)
            ' The base constructor runs first, then each field is copied from its same-named
            ' parameter. Me. is what targets the field, because the parameter shadows it inside
            ' this body.
            MyBase.New
            Me.JobIDConsolidation = JobIDConsolidation
            Me.MoverIDTransit = MoverIDTransit
            Me.MoverIDDestination = MoverIDDestination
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
            ' The destination-agent assignments mirror the shipping-line block above them: an ID,
            ' name, contact, four address lines, postcode, country ID, location ID, telephone, fax
            ' and email. The two blocks name their members differently (the Dest suffix against
            ' the ShippingLine prefix), so match them by position.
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
            Me.VesselNo = VesselNo
            Me.Vessel = Vessel
            Me.VesselVoyageNo = VesselVoyageNo
            Me.BookingRef = BookingRef
            Me.ACNID = ACNID
            Me.BillOfLading = BillOfLading
            ' Dates are stored with whatever Kind the caller gave them; this constructor does no
            ' conversion to UTC or local time.
            Me.LoadingDate = LoadingDate
            Me.PortDepartureCode = PortDepartureCode
            Me.PortDeparture = PortDeparture
            Me.PortArrivalCode = PortArrivalCode
            Me.PortArrival = PortArrival
            Me.PortDischargeCode = PortDischargeCode
            Me.PortDischarge = PortDischarge
            Me.EstDateDepart = EstDateDepart
            Me.EstDateArrival = EstDateArrival
            Me.ShippingContainerNo = ShippingContainerNo
            Me.ShippingContainerTime = ShippingContainerTime
            Me.ContainerSealNo = ContainerSealNo
            Me.ContainerISOType = ContainerISOType
            Me.ContainerMode = ContainerMode
            Me.GroupageNo = GroupageNo
            Me.HouseBillNo = HouseBillNo
            Me.MasterHouseBillNo = MasterHouseBillNo
            Me.OceanBillNo = OceanBillNo
            Me.MAWBNo = MAWBNo
            Me.HAWBNo = HAWBNo
            ' The three-state values are copied unchanged, so passing Nothing keeps the element
            ' nil rather than turning it into False.
            Me.AirwaybillPrepaidWT = AirwaybillPrepaidWT
            Me.AirwaybillPrepaidOther = AirwaybillPrepaidOther
            Me.AirwaybillNotes1 = AirwaybillNotes1
            Me.AirwaybillNotes2 = AirwaybillNotes2
            Me.IATARate = IATARate
            Me.NESCertificateNumber = NESCertificateNumber
            Me.FlightTransferDate = FlightTransferDate
            ' This last assignment matches Order 62. Each parameter is stored without any check,
            ' so empty or malformed values reach the message exactly as passed.
            Me.FlightTransferNo = FlightTransferNo
        End Sub
    End Class
    
    ''' <summary>
    ''' Pairs with the consolidator request above through the Response suffix on the wrapper name.
    ''' Its single Integer is read from the one body element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="JobSyncUpdateByConsolidatorAgentResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class JobSyncUpdateByConsolidatorAgentResponse
        
        ''' <summary>
        ''' As in the other responses, a missing element leaves this field at 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public JobSyncUpdateByConsolidatorAgentResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal JobSyncUpdateByConsolidatorAgentResult As Integer)
            MyBase.New
            Me.JobSyncUpdateByConsolidatorAgentResult = JobSyncUpdateByConsolidatorAgentResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds 15 members, Order 0 through 14, in a wrapper named after the operation. It shares no
    ''' fields or base type with the consolidator request, so the two are changed independently.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="JobSyncUpdateByDestinationAgent", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class JobSyncUpdateByDestinationAgentRequest
        
        ''' <summary>
        ''' This is the first element. It is nullable like the other IDs, so a request built with
        ''' the parameterless constructor sends a nil ID rather than 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public JobIDDestination As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' The nullable Decimal keeps "no figure" apart from zero. Nothing sends a nil element, 0D
        ''' sends 0, and a value such as 125.5D is sent as 125.5.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Duty As System.Nullable(Of Decimal)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public ClearedDate As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Unlike the nullable members around it, this string is omitted entirely when Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public ClearedReferenceNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public DeliveryToStoreDate As System.Nullable(Of Date)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public DeliveryToClientDate As System.Nullable(Of Date)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public QuarantineClearedDate As System.Nullable(Of Date)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public CustomsRegNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public ActualArrivalDate As System.Nullable(Of Date)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public ContainerClearedToWarehouseDate As System.Nullable(Of Date)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public DeliveryDateOffered As System.Nullable(Of Date)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public DeliveryDateAgreed As System.Nullable(Of Date)
        
        ''' <summary>
        ''' ShipmentMovedToStore and ShipmentMovedToStoreDate are separate fields and nothing here
        ''' links them. A True flag with a Nothing date, or a date with a False flag, is sent
        ''' exactly as given.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public ShipmentMovedToStore As System.Nullable(Of Boolean)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=13),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public ShipmentMovedToStoreDate As System.Nullable(Of Date)
        
        ''' <summary>
        ''' This last element, at Order 14, is a free-text string, so it is dropped from the message
        ''' when Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=14)>  _
        Public CustomsExceptions As String
        
        ''' <summary>
        ''' Leaves all 15 members at Nothing, giving a request in which every nullable element is
        ''' nil and both strings are absent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order matches Order 0 to 14. Most middle parameters are Nullable(Of Date), so
        ''' swapping two of them, such as DeliveryDateOffered and DeliveryDateAgreed, compiles and
        ''' sends each date under the other's element.
        ''' </summary>
        Public Sub New( _
                    ByVal JobIDDestination As System.Nullable(Of Integer),  _
                    ByVal Duty As System.Nullable(Of Decimal),  _
                    ByVal ClearedDate As System.Nullable(Of Date),  _
                    ByVal ClearedReferenceNo As String,  _
                    ByVal DeliveryToStoreDate As System.Nullable(Of Date),  _
                    ByVal DeliveryToClientDate As System.Nullable(Of Date),  _
                    ByVal QuarantineClearedDate As System.Nullable(Of Date),  _
                    ByVal CustomsRegNo As String,  _
                    ByVal ActualArrivalDate As System.Nullable(Of Date),  _
                    ByVal ContainerClearedToWarehouseDate As System.Nullable(Of Date),  _
                    ByVal DeliveryDateOffered As System.Nullable(Of Date),  _
                    ByVal DeliveryDateAgreed As System.Nullable(Of Date),  _
                    ByVal ShipmentMovedToStore As System.Nullable(Of Boolean),  _
                    ByVal ShipmentMovedToStoreDate As System.Nullable(Of Date),  _
                    ByVal CustomsExceptions As String)
            ' Stores each argument without checks. As in the other constructors, Me. separates
            ' each field from its same-named parameter.
            MyBase.New
            Me.JobIDDestination = JobIDDestination
            Me.Duty = Duty
            Me.ClearedDate = ClearedDate
            Me.ClearedReferenceNo = ClearedReferenceNo
            Me.DeliveryToStoreDate = DeliveryToStoreDate
            Me.DeliveryToClientDate = DeliveryToClientDate
            Me.QuarantineClearedDate = QuarantineClearedDate
            Me.CustomsRegNo = CustomsRegNo
            Me.ActualArrivalDate = ActualArrivalDate
            Me.ContainerClearedToWarehouseDate = ContainerClearedToWarehouseDate
            Me.DeliveryDateOffered = DeliveryDateOffered
            Me.DeliveryDateAgreed = DeliveryDateAgreed
            Me.ShipmentMovedToStore = ShipmentMovedToStore
            Me.ShipmentMovedToStoreDate = ShipmentMovedToStoreDate
            Me.CustomsExceptions = CustomsExceptions
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply to the destination request; its wrapper name is the request's wrapper name plus
    ''' Response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="JobSyncUpdateByDestinationAgentResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class JobSyncUpdateByDestinationAgentResponse
        
        ''' <summary>
        ''' The only body element. Its name comes from the field, so renaming the field changes the
        ''' element the reply must contain.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public JobSyncUpdateByDestinationAgentResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal JobSyncUpdateByDestinationAgentResult As Integer)
            MyBase.New
            Me.JobSyncUpdateByDestinationAgentResult = JobSyncUpdateByDestinationAgentResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Follows the same single-Integer pattern. The wrapper name must match the reply's outer
    ''' element, and the result element is the operation name plus Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="JobSyncInsertResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class JobSyncInsertResponse
        
        ''' <summary>
        ''' Defaults to 0 when the parameterless constructor is used or the element is absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public JobSyncInsertResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal JobSyncInsertResult As Integer)
            MyBase.New
            Me.JobSyncInsertResult = JobSyncInsertResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Another single-Integer response. Only its wrapper and result element names set it apart from
    ''' JobSyncInsertResponse, so keep those two strings distinct.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="JobSyncUpdateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class JobSyncUpdateResponse
        
        ''' <summary>
        ''' Order 0 as the sole element. A reply read into this class yields 0 here if the element
        ''' is missing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public JobSyncUpdateResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal JobSyncUpdateResult As Integer)
            MyBase.New
            Me.JobSyncUpdateResult = JobSyncUpdateResult
        End Sub
    End Class
End Namespace
