Namespace DrareNexLiveServer
    
    ''' <summary>
    ''' WCF client for the Service1Soap contract. Every operation forwards to the channel that
    ''' ClientBase opens on the first call. After a communication failure the instance is faulted
    ''' and cannot be used again: call Abort and create a new client. The GeneratedCode attribute
    ''' marks this class as produced by the service reference tool, so edits made here are lost when
    ''' the reference is updated. Put additions in a separate Partial Class file.
    ''' DebuggerStepThrough makes the debugger step over these members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Service1SoapClient
        Inherits System.ServiceModel.ClientBase(Of WindowsApplication1.DrareNexLiveServer.Service1Soap)
        Implements WindowsApplication1.DrareNexLiveServer.Service1Soap
        
        ''' <summary>
        ''' Reads the endpoint from the application configuration. It throws
        ''' InvalidOperationException if the configuration holds no endpoint for this contract, or
        ''' more than one.
        ''' </summary>
        Public Sub New()
            ' No endpoint is contacted here, because construction only reads configuration and
            ' prepares the channel factory. The connection is made when the first operation runs
            ' or when Open is called. An unreachable service therefore surfaces as an exception
            ' from that first call, not from New.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The name must match an endpoint element in the application configuration, or
        ''' construction throws.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' The string is handed to ClientBase unchanged and matched against the name of a
            ' client endpoint entry for this contract. A mismatch therefore fails here, at
            ' construction, and not later at the first call.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The address string replaces the address in the named configuration entry and must parse
        ''' as an absolute URI. Binding and behaviours still come from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' This form lets one configured binding reach a server whose address is known only at
            ' run time. Both strings go to ClientBase unchanged, and this constructor adds no
            ' check of its own.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The address replaces the one in the named configuration entry. Binding and behaviours
        ''' still come from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' The EndpointAddress is already parsed, so a malformed URI fails where the caller
            ' builds it, before this constructor runs. An EndpointAddress can also carry an
            ' identity and headers, which the string overload cannot.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Reads nothing from configuration. The binding and address given here fully define the
        ''' endpoint.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' With no configuration involved, settings such as credentials go through the
            ' inherited ClientCredentials or Endpoint properties. They must be set before the
            ' first call opens the channel. Timeouts, including the send timeout that limits each
            ' call, come only from the binding passed here.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The company ID is passed through unchanged and the String result is returned unparsed.
        ''' </summary>
        Public Function GetEnquiries(ByVal MoverCompanyID As Integer) As String Implements WindowsApplication1.DrareNexLiveServer.Service1Soap.GetEnquiries
            ' The call blocks the calling thread until the reply arrives. A SOAP fault from the
            ' service surfaces here as a FaultException, and a transport failure or timeout as a
            ' CommunicationException or TimeoutException. No method in this class has a Try block,
            ' so every such exception reaches the caller.
            Return MyBase.Channel.GetEnquiries(MoverCompanyID)
        End Function
        
        ''' <summary>
        ''' Short enquiry form. Compared with SubmitEnquiriesFull it has no company name, fax,
        ''' destination contact names, building or access details, or removal dates. The returned
        ''' String is passed back unparsed.
        ''' </summary>
        Public Function SubmitEnquiries(ByVal MoverCompanyID As Integer, ByVal ClientTitle As String, ByVal ClientFirstname As String, ByVal ClientSurname As String, ByVal ClientAddress1 As String, ByVal ClientAddress2 As String, ByVal ClientAddress3 As String, ByVal ClientAddress4 As String, ByVal ClientPostcode As String, ByVal ClientTelephone As String, ByVal ClientMobile As String, ByVal ClientEmail As String, ByVal ClientDAddress1 As String, ByVal ClientDAddress2 As String, ByVal ClientDAddress3 As String, ByVal ClientDAddress4 As String, ByVal ClientDPostcode As String, ByVal ClientNotes As String) As String Implements WindowsApplication1.DrareNexLiveServer.Service1Soap.SubmitEnquiries
            ' The eighteen arguments are passed by position, not by name, so their order here must
            ' match the interface declaration. Most of them are Strings side by side. Swapping two
            ' of them, say ClientAddress2 and ClientDAddress2, still compiles and sends each value
            ' under the other's name.
            Return MyBase.Channel.SubmitEnquiries(MoverCompanyID, ClientTitle, ClientFirstname, ClientSurname, ClientAddress1, ClientAddress2, ClientAddress3, ClientAddress4, ClientPostcode, ClientTelephone, ClientMobile, ClientEmail, ClientDAddress1, ClientDAddress2, ClientDAddress3, ClientDAddress4, ClientDPostcode, ClientNotes)
        End Function
        
        ''' <summary>
        ''' The three removal dates are plain Date, not Nullable, so they cannot be left out. A Date
        ''' given as Nothing in Visual Basic becomes Date.MinValue, and that value is what gets
        ''' sent. Every String parameter can be Nothing and goes through as given.
        ''' </summary>
        Public Function SubmitEnquiriesFull(ByVal MoverCompanyID As Integer, ByVal ClientCompanyName As String, ByVal ClientTitle As String, ByVal ClientFirstname As String, ByVal ClientSurname As String, ByVal ClientAddress1 As String, ByVal ClientAddress2 As String, ByVal ClientAddress3 As String, ByVal ClientAddress4 As String, ByVal ClientPostcode As String, ByVal ClientTelephone As String, ByVal ClientMobile As String, ByVal ClientFax As String, ByVal ClientEmail As String, ByVal ClientDCompanyName As String, ByVal ClientDTitle As String, ByVal ClientDFirstname As String, ByVal ClientDSurname As String, ByVal ClientDAddress1 As String, ByVal ClientDAddress2 As String, ByVal ClientDAddress3 As String, ByVal ClientDAddress4 As String, ByVal ClientDPostcode As String, ByVal ClientDTelephone As String, ByVal ClientDMobile As String, ByVal ClientDFax As String, ByVal ClientDEmail As String, ByVal ClientNotes As String, ByVal ClientBuildingType As String, ByVal ClientAccess As String, ByVal ClientParking As String, ByVal ClientDirections As String, ByVal ClientDBuildingType As String, ByVal ClientDAccess As String, ByVal ClientDParking As String, ByVal ClientDDirections As String, ByVal ClientParentRefNumber As String, ByVal ClientTaxNumber As String, ByVal ClientRemovalPackDate As Date, ByVal ClientRemovalDate As Date, ByVal ClientRemovalDeliveryDate As Date, ByVal ClientRemovalPeriod As String) As String Implements WindowsApplication1.DrareNexLiveServer.Service1Soap.SubmitEnquiriesFull
            ' All forty-two arguments go by position, and thirty-eight of them are Strings, so the
            ' compiler cannot catch two neighbours exchanged. The three Date arguments sit
            ' together near the end. Exchanging ClientRemovalDate and ClientRemovalDeliveryDate
            ' would compile and send each date in the other's place.
            Return MyBase.Channel.SubmitEnquiriesFull(MoverCompanyID, ClientCompanyName, ClientTitle, ClientFirstname, ClientSurname, ClientAddress1, ClientAddress2, ClientAddress3, ClientAddress4, ClientPostcode, ClientTelephone, ClientMobile, ClientFax, ClientEmail, ClientDCompanyName, ClientDTitle, ClientDFirstname, ClientDSurname, ClientDAddress1, ClientDAddress2, ClientDAddress3, ClientDAddress4, ClientDPostcode, ClientDTelephone, ClientDMobile, ClientDFax, ClientDEmail, ClientNotes, ClientBuildingType, ClientAccess, ClientParking, ClientDirections, ClientDBuildingType, ClientDAccess, ClientDParking, ClientDDirections, ClientParentRefNumber, ClientTaxNumber, ClientRemovalPackDate, ClientRemovalDate, ClientRemovalDeliveryDate, ClientRemovalPeriod)
        End Function
        
        ''' <summary>
        ''' The String result is returned exactly as received. Any parsing is left to the caller.
        ''' </summary>
        Public Function GetQuestions(ByVal MoverCompanyID As Integer) As String Implements WindowsApplication1.DrareNexLiveServer.Service1Soap.GetQuestions
            ' Nothing is cached, so each call makes a fresh round trip to the service. Two calls
            ' in a row can return different text if the service's data changed in between.
            Return MyBase.Channel.GetQuestions(MoverCompanyID)
        End Function
        
        ''' <summary>
        ''' The only argument is the company ID, so this call cannot ask for the comments of a
        ''' single job. The String result is returned unparsed.
        ''' </summary>
        Public Function GetJobComment(ByVal MoverCompanyID As Integer) As String Implements WindowsApplication1.DrareNexLiveServer.Service1Soap.GetJobComment
            ' This has the same shape as GetEnquiries and GetQuestions: the company ID in and a
            ' String out. The three differ only in which operation they invoke on the channel.
            Return MyBase.Channel.GetJobComment(MoverCompanyID)
        End Function
        
        ''' <summary>
        ''' The three XML arguments are plain strings and are not parsed or checked here, so
        ''' malformed XML reaches the service unchanged. The returned String is passed back as the
        ''' service sent it.
        ''' </summary>
        Public Function SetQuestions(ByVal MoverCompanyID As Integer, ByVal QuestionsXML As String, ByVal QuestionTypesXML As String, ByVal AnswersTypeXML As String) As String Implements WindowsApplication1.DrareNexLiveServer.Service1Soap.SetQuestions
            ' The three XML strings travel by position in the order questions, question types,
            ' answer types. All three are String, so passing them in the wrong order compiles. A
            ' caller who builds the three documents separately should check the order at the call
            ' site.
            Return MyBase.Channel.SetQuestions(MoverCompanyID, QuestionsXML, QuestionTypesXML, AnswersTypeXML)
        End Function
        
        ''' <summary>
        ''' This overload takes the wire request object directly. The Advanced state hides it from
        ''' IntelliSense when advanced members are hidden, so callers normally reach it through the
        ''' flattened overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function JobSyncInsert(ByVal request As WindowsApplication1.DrareNexLiveServer.JobSyncInsertRequest) As WindowsApplication1.DrareNexLiveServer.JobSyncInsertResponse Implements WindowsApplication1.DrareNexLiveServer.Service1Soap.JobSyncInsert
            ' The request is handed on as it is, so any member the caller left unset goes out with
            ' its default value. Unlike the flattened overload, this returns the whole response
            ' object, not just its result member. Every flattened JobSyncInsert call also passes
            ' through here.
            Return MyBase.Channel.JobSyncInsert(request)
        End Function
        
        ''' <summary>
        ''' Flattened form of the call: each parameter is copied onto the member of
        ''' JobSyncInsertRequest with the same name. Because most parameters are Nullable or String,
        ''' a caller can pass Nothing, and that member then goes out as null rather than as a zero
        ''' or an empty value. Only the Integer result comes back to the caller.
        ''' </summary>
        Public Function JobSyncInsert(ByVal MoverIDOrigin As System.Nullable(Of Integer), ByVal JobIDOrigin As System.Nullable(Of Integer), ByVal MoverIDConsolidation As System.Nullable(Of Integer), ByVal JobIDConsolidation As System.Nullable(Of Integer), ByVal MoverIDTransit As System.Nullable(Of Integer), ByVal JobIDTransit As System.Nullable(Of Integer), ByVal MoverIDDestination As System.Nullable(Of Integer), ByVal JobIDDestination As System.Nullable(Of Integer), ByVal JobTypeID As System.Nullable(Of Integer), ByVal JobRefID As String, ByVal ClientID As System.Nullable(Of Integer), ByVal EntryDate As System.Nullable(Of Date), ByVal SpecialInstructions As String, ByVal Equipment As String, ByVal JobCube As String, ByVal CompanyName As String, ByVal Title As String, ByVal Firstname As String, ByVal Surname As String, ByVal Position As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Address3 As String, ByVal Address4 As String, ByVal Postcode As String, ByVal CountryID As System.Nullable(Of Integer), ByVal Zone As String, ByVal Telephone As String, ByVal Mobile As String, ByVal Fax As String, ByVal Email As String, ByVal DirectionNotes As String, ByVal BuildingType As String, ByVal Access As String, ByVal Parking As String, ByVal DCompanyName As String, ByVal DTitle As String, ByVal DFirstname As String, ByVal DSurname As String, ByVal DPosition As String, ByVal DAddress1 As String, ByVal DAddress2 As String, ByVal DAddress3 As String, ByVal DAddress4 As String, ByVal DPostcode As String, ByVal DCountryID As System.Nullable(Of Integer), ByVal DZone As String, ByVal DTelephone As String, ByVal DMobile As String, ByVal DFax As String, ByVal DEmail As String, ByVal DDirectionNotes As String, ByVal DBuildingType As String, ByVal DAccess As String, ByVal DParking As String, ByVal Terms As String, ByVal ShippingAgentID As System.Nullable(Of Integer), ByVal ShippingAgent As String, ByVal ShippingContact As String, ByVal ShippingAddress1 As String, ByVal ShippingAddress2 As String, ByVal ShippingAddress3 As String, ByVal ShippingAddress4 As String, ByVal ShippingPostcode As String, ByVal ShippingCountryID As System.Nullable(Of Integer), ByVal ShippingLocationID As String, ByVal ShippingTelephone As String, ByVal ShippingFax As String, ByVal ShippingEmail As String, ByVal ShippingLineID As System.Nullable(Of Integer), ByVal ShippingLine As String, ByVal ShippingLineContact As String, ByVal ShippingLineAddress1 As String, ByVal ShippingLineAddress2 As String, ByVal ShippingLineAddress3 As String, ByVal ShippingLineAddress4 As String, ByVal ShippingLinePostcode As String, ByVal ShippingLineCountryID As System.Nullable(Of Integer), ByVal ShippingLineLocationID As String, ByVal ShippingLineTelephone As String, ByVal ShippingLineFax As String, ByVal ShippingLineEmail As String, ByVal ShippingConID As System.Nullable(Of Integer), ByVal ShippingCon As String, ByVal ShippingConContact As String, ByVal ShippingConAddress1 As String, ByVal ShippingConAddress2 As String, ByVal ShippingConAddress3 As String, ByVal ShippingConAddress4 As String, ByVal ShippingConPostcode As String, ByVal ShippingConCountryID As System.Nullable(Of Integer), ByVal ShippingConLocationID As String, ByVal ShippingConTelephone As String, ByVal ShippingConFax As String, ByVal ShippingConEmail As String, ByVal ShippingAgentDestID As System.Nullable(Of Integer), ByVal ShippingAgentDest As String, ByVal ShippingContactDest As String, ByVal ShippingDestAddress1 As String, ByVal ShippingDestAddress2 As String, ByVal ShippingDestAddress3 As String, ByVal ShippingDestAddress4 As String, ByVal ShippingDestPostcode As String, ByVal ShippingDestCountryID As System.Nullable(Of Integer), ByVal ShippingDestLocationID As String, ByVal ShippingTelephoneDest As String, ByVal ShippingFaxDest As String, ByVal ShippingEmailDest As String, ByVal ShippingType As String, ByVal VesselNo As String, ByVal Vessel As String, ByVal VesselVoyageNo As String, ByVal BookingRef As String, ByVal ACNID As String, ByVal BillOfLading As String, ByVal LoadingDate As System.Nullable(Of Date), ByVal PortDepartureCode As String, ByVal PortDeparture As String, ByVal PortArrivalCode As String, ByVal PortArrival As String, ByVal PortDischargeCode As String, ByVal PortDischarge As String, ByVal EstDateDepart As System.Nullable(Of Date), ByVal EstDateArrival As System.Nullable(Of Date), ByVal NetVolumeFt As System.Nullable(Of Decimal), ByVal NetVolumeM As System.Nullable(Of Decimal), ByVal GrossVolumeFt As System.Nullable(Of Decimal), ByVal GrossVolumeM As System.Nullable(Of Decimal), ByVal ChargeableVolumeFt As System.Nullable(Of Decimal), ByVal ChargeableVolumeM As System.Nullable(Of Decimal), ByVal NetWeight As System.Nullable(Of Decimal), ByVal NetWeightLBS As System.Nullable(Of Decimal), ByVal TareWeight As System.Nullable(Of Decimal), ByVal TareWeightLBS As System.Nullable(Of Decimal), ByVal GrossWeight As System.Nullable(Of Decimal), ByVal GrossWeightLBS As System.Nullable(Of Decimal), ByVal VolumetricWeight As System.Nullable(Of Decimal), ByVal VolumetricWeightLBS As System.Nullable(Of Decimal), ByVal ChargeableWeight As System.Nullable(Of Decimal), ByVal ChargeableWeightLBS As System.Nullable(Of Decimal), ByVal ShippingContainerNo As String, ByVal ShippingContainerTime As System.Nullable(Of Date), ByVal ContainerSealNo As String, ByVal ContainerISOType As String, ByVal ContainerMode As String, ByVal GroupageNo As String, ByVal AgentFaxedDate As System.Nullable(Of Date), ByVal AgentInstructedDate As System.Nullable(Of Date), ByVal AgentCourieredDate As System.Nullable(Of Date), ByVal NumberPieces As System.Nullable(Of Integer), ByVal NumberCases As System.Nullable(Of Integer), ByVal PackUnits As String, ByVal HouseBillNo As String, ByVal MasterHouseBillNo As String, ByVal OceanBillNo As String, ByVal MAWBNo As String, ByVal HAWBNo As String, ByVal C3FormSent As System.Nullable(Of Date), ByVal Duty As System.Nullable(Of Decimal), ByVal ClearedDate As System.Nullable(Of Date), ByVal ClearedReferenceNo As String, ByVal DutyInvoiceTo As String, ByVal InsuredValue As System.Nullable(Of Decimal), ByVal DeliveryToStoreDate As System.Nullable(Of Date), ByVal DeliveryToClientDate As System.Nullable(Of Date), ByVal QuarantineFumigation As System.Nullable(Of Boolean), ByVal QuarantinePerishable As System.Nullable(Of Boolean), ByVal QuarantineFlammable As System.Nullable(Of Boolean), ByVal QuarantinePersonalEffects As System.Nullable(Of Boolean), ByVal QuarantineHazardous As System.Nullable(Of Boolean), ByVal QuarantineTimber As System.Nullable(Of Boolean), ByVal QuarantineClearedDate As System.Nullable(Of Date), ByVal AirwaybillPrepaidWT As System.Nullable(Of Boolean), ByVal AirwaybillPrepaidOther As System.Nullable(Of Boolean), ByVal CustomsRegNo As String, ByVal AirwaybillNotes1 As String, ByVal AirwaybillNotes2 As String, ByVal IATARate As String, ByVal ClientPassportNumber As String, ByVal ClientPassportCode As String, ByVal ClientPassportAuthority As String, ByVal ClientPassportNationality As String, ByVal ClientPassportFirstnames As String, ByVal ClientPassportSurname As String, ByVal ClientPassportDateOfBirth As System.Nullable(Of Date), ByVal ClientPassportPlaceOfBirth As String, ByVal ClientPassportIssueDate As System.Nullable(Of Date), ByVal ClientPassportExpiryDate As System.Nullable(Of Date), ByVal ActualArrivalDate As System.Nullable(Of Date), ByVal ContainerClearedToWarehouseDate As System.Nullable(Of Date), ByVal DeliveryDateOffered As System.Nullable(Of Date), ByVal DeliveryDateAgreed As System.Nullable(Of Date), ByVal CustomsFormReceived As System.Nullable(Of Boolean), ByVal CustomsFormReceivedDate As System.Nullable(Of Date), ByVal ShipmentMovedToStore As System.Nullable(Of Boolean), ByVal ShipmentMovedToStoreDate As System.Nullable(Of Date), ByVal NESCertificateNumber As String, ByVal FlightTransferDate As System.Nullable(Of Date), ByVal FlightTransferNo As String, ByVal CustomsExceptions As String, ByVal OriginDeliveryToStoreDate As System.Nullable(Of Date), ByVal OriginCutOffDate As System.Nullable(Of Date), ByVal ArrivalAtTerminalDate As System.Nullable(Of Date)) As Integer
            ' A new request object is built on every call, so no value carries over from an
            ' earlier sync. Every parameter must be copied onto it. A parameter left out of these
            ' assignments is not sent with the value the caller gave.
            Dim inValue As WindowsApplication1.DrareNexLiveServer.JobSyncInsertRequest = New WindowsApplication1.DrareNexLiveServer.JobSyncInsertRequest
            ' The order of these assignments has no effect on the message. Each value goes to its
            ' own named member of the request.
            inValue.MoverIDOrigin = MoverIDOrigin
            ' The eight identifiers come in pairs, a MoverID and a JobID for each of Origin,
            ' Consolidation, Transit and Destination. Each one is Nullable. A caller who knows
            ' only the origin pair can pass Nothing for the other six, and the request then holds
            ' no value for them rather than 0.
            inValue.JobIDOrigin = JobIDOrigin
            inValue.MoverIDConsolidation = MoverIDConsolidation
            inValue.JobIDConsolidation = JobIDConsolidation
            inValue.MoverIDTransit = MoverIDTransit
            inValue.JobIDTransit = JobIDTransit
            inValue.MoverIDDestination = MoverIDDestination
            inValue.JobIDDestination = JobIDDestination
            ' JobTypeID and ClientID are Nullable Integers, while JobRefID between them is a
            ' String. A reference with leading zeros or letters therefore reaches the request
            ' character for character, and nothing here parses it.
            inValue.JobTypeID = JobTypeID
            inValue.JobRefID = JobRefID
            inValue.ClientID = ClientID
            ' EntryDate is Nullable(Of Date), unlike the plain Date removal dates of
            ' SubmitEnquiriesFull. Passing Nothing here leaves the member without a value instead
            ' of sending Date.MinValue.
            inValue.EntryDate = EntryDate
            inValue.SpecialInstructions = SpecialInstructions
            inValue.Equipment = Equipment
            inValue.JobCube = JobCube
            ' The unprefixed client block runs from CompanyName to Parking, and a D-prefixed block
            ' with the same kinds of field follows it. Each value goes only to the member of its
            ' own block. When one block is left as Nothing, nothing is filled in from the other.
            inValue.CompanyName = CompanyName
            inValue.Title = Title
            inValue.Firstname = Firstname
            inValue.Surname = Surname
            inValue.Position = Position
            ' The four address lines and the postcode are separate Strings, and nothing here joins
            ' or splits them. An address held as a single text must be split by the caller. Lines
            ' left as Nothing are sent without a value, and an empty string stays an empty string.
            inValue.Address1 = Address1
            inValue.Address2 = Address2
            inValue.Address3 = Address3
            inValue.Address4 = Address4
            inValue.Postcode = Postcode
            ' CountryID is a Nullable Integer and Zone beside it is a String. Neither is looked up
            ' or checked here, so an ID that matches no country still reaches the service
            ' unchanged.
            inValue.CountryID = CountryID
            inValue.Zone = Zone
            inValue.Telephone = Telephone
            inValue.Mobile = Mobile
            inValue.Fax = Fax
            inValue.Email = Email
            inValue.DirectionNotes = DirectionNotes
            inValue.BuildingType = BuildingType
            inValue.Access = Access
            inValue.Parking = Parking
            ' From here the D-prefixed block repeats the client block member for member, in the
            ' same order. Keeping both orders alike makes a line missing from either block easy to
            ' spot when the two are read side by side.
            inValue.DCompanyName = DCompanyName
            inValue.DTitle = DTitle
            inValue.DFirstname = DFirstname
            inValue.DSurname = DSurname
            inValue.DPosition = DPosition
            inValue.DAddress1 = DAddress1
            inValue.DAddress2 = DAddress2
            inValue.DAddress3 = DAddress3
            inValue.DAddress4 = DAddress4
            inValue.DPostcode = DPostcode
            ' DCountryID is Nullable like CountryID. The two are independent, so a destination
            ' country can be sent while the client country is Nothing, or the reverse.
            inValue.DCountryID = DCountryID
            inValue.DZone = DZone
            inValue.DTelephone = DTelephone
            inValue.DMobile = DMobile
            inValue.DFax = DFax
            inValue.DEmail = DEmail
            inValue.DDirectionNotes = DDirectionNotes
            inValue.DBuildingType = DBuildingType
            inValue.DAccess = DAccess
            inValue.DParking = DParking
            ' Terms is a single String that sits between the two address blocks and the four
            ' shipping-party blocks. It is copied as given.
            inValue.Terms = Terms
            ' Four party blocks follow: ShippingAgent, ShippingLine, ShippingCon and
            ' ShippingAgentDest, fourteen members each. Each has a Nullable Integer ID, a name, a
            ' contact, four address lines, a postcode, a country ID, a String location ID,
            ' telephone, fax and email. The ID and the name are separate members, so an ID sent
            ' with a Nothing name goes through unchanged.
            inValue.ShippingAgentID = ShippingAgentID
            inValue.ShippingAgent = ShippingAgent
            inValue.ShippingContact = ShippingContact
            inValue.ShippingAddress1 = ShippingAddress1
            inValue.ShippingAddress2 = ShippingAddress2
            inValue.ShippingAddress3 = ShippingAddress3
            inValue.ShippingAddress4 = ShippingAddress4
            inValue.ShippingPostcode = ShippingPostcode
            inValue.ShippingCountryID = ShippingCountryID
            ' The location ID is a String while the country ID beside it is a Nullable Integer, so
            ' the compiler rejects any attempt to exchange them. A location code is still never
            ' checked against the country here.
            inValue.ShippingLocationID = ShippingLocationID
            inValue.ShippingTelephone = ShippingTelephone
            inValue.ShippingFax = ShippingFax
            inValue.ShippingEmail = ShippingEmail
            ' The ShippingLine block begins here and is laid out like the ShippingAgent block
            ' above. Among the three agent-specific calls, only the consolidator call carries it.
            inValue.ShippingLineID = ShippingLineID
            inValue.ShippingLine = ShippingLine
            inValue.ShippingLineContact = ShippingLineContact
            inValue.ShippingLineAddress1 = ShippingLineAddress1
            inValue.ShippingLineAddress2 = ShippingLineAddress2
            inValue.ShippingLineAddress3 = ShippingLineAddress3
            inValue.ShippingLineAddress4 = ShippingLineAddress4
            inValue.ShippingLinePostcode = ShippingLinePostcode
            inValue.ShippingLineCountryID = ShippingLineCountryID
            inValue.ShippingLineLocationID = ShippingLineLocationID
            inValue.ShippingLineTelephone = ShippingLineTelephone
            inValue.ShippingLineFax = ShippingLineFax
            inValue.ShippingLineEmail = ShippingLineEmail
            ' The ShippingCon block follows the same fourteen-member layout. Among the
            ' agent-specific calls, only the origin call carries it.
            inValue.ShippingConID = ShippingConID
            inValue.ShippingCon = ShippingCon
            inValue.ShippingConContact = ShippingConContact
            inValue.ShippingConAddress1 = ShippingConAddress1
            inValue.ShippingConAddress2 = ShippingConAddress2
            inValue.ShippingConAddress3 = ShippingConAddress3
            inValue.ShippingConAddress4 = ShippingConAddress4
            inValue.ShippingConPostcode = ShippingConPostcode
            inValue.ShippingConCountryID = ShippingConCountryID
            inValue.ShippingConLocationID = ShippingConLocationID
            inValue.ShippingConTelephone = ShippingConTelephone
            inValue.ShippingConFax = ShippingConFax
            inValue.ShippingConEmail = ShippingConEmail
            ' Names in this block do not share one pattern. Some put Dest at the end, such as
            ' ShippingAgentDest and ShippingTelephoneDest, and others put it in the middle, such
            ' as ShippingDestAddress1. Each line must use the exact member name, so a new field
            ' here cannot be written by copying the pattern of a neighbour.
            inValue.ShippingAgentDestID = ShippingAgentDestID
            inValue.ShippingAgentDest = ShippingAgentDest
            inValue.ShippingContactDest = ShippingContactDest
            inValue.ShippingDestAddress1 = ShippingDestAddress1
            inValue.ShippingDestAddress2 = ShippingDestAddress2
            inValue.ShippingDestAddress3 = ShippingDestAddress3
            inValue.ShippingDestAddress4 = ShippingDestAddress4
            inValue.ShippingDestPostcode = ShippingDestPostcode
            inValue.ShippingDestCountryID = ShippingDestCountryID
            inValue.ShippingDestLocationID = ShippingDestLocationID
            inValue.ShippingTelephoneDest = ShippingTelephoneDest
            inValue.ShippingFaxDest = ShippingFaxDest
            inValue.ShippingEmailDest = ShippingEmailDest
            ' ShippingType is a free String. No set of allowed values is enforced here, so any
            ' text the caller passes is sent.
            inValue.ShippingType = ShippingType
            ' The vessel, voyage, booking, ACNID and bill of lading values are Strings copied
            ' untouched, including any spaces or letter case the caller gave.
            inValue.VesselNo = VesselNo
            inValue.Vessel = Vessel
            inValue.VesselVoyageNo = VesselVoyageNo
            inValue.BookingRef = BookingRef
            inValue.ACNID = ACNID
            inValue.BillOfLading = BillOfLading
            ' LoadingDate, EstDateDepart and EstDateArrival are Nullable dates, and nothing here
            ' checks their order. A departure later than the arrival is sent as given.
            inValue.LoadingDate = LoadingDate
            ' Each port comes as a code and a name in two members. They are independent, so the
            ' code of one port and the name of another would both be sent without complaint.
            inValue.PortDepartureCode = PortDepartureCode
            inValue.PortDeparture = PortDeparture
            inValue.PortArrivalCode = PortArrivalCode
            inValue.PortArrival = PortArrival
            inValue.PortDischargeCode = PortDischargeCode
            inValue.PortDischarge = PortDischarge
            inValue.EstDateDepart = EstDateDepart
            inValue.EstDateArrival = EstDateArrival
            ' Each volume is sent in both units exactly as given, and this proxy does no
            ' conversion between them. For example, passing NetVolumeM = 10 with NetVolumeFt =
            ' Nothing sends 10 for the one member and null for the other. The caller must keep
            ' each pair consistent.
            inValue.NetVolumeFt = NetVolumeFt
            inValue.NetVolumeM = NetVolumeM
            inValue.GrossVolumeFt = GrossVolumeFt
            inValue.GrossVolumeM = GrossVolumeM
            inValue.ChargeableVolumeFt = ChargeableVolumeFt
            inValue.ChargeableVolumeM = ChargeableVolumeM
            ' Each weight travels as a pair, the plain member and its LBS member, and both are
            ' copied as given with no conversion here. Setting only one member of a pair leaves
            ' the other as the caller passed it.
            inValue.NetWeight = NetWeight
            inValue.NetWeightLBS = NetWeightLBS
            inValue.TareWeight = TareWeight
            inValue.TareWeightLBS = TareWeightLBS
            inValue.GrossWeight = GrossWeight
            inValue.GrossWeightLBS = GrossWeightLBS
            ' VolumetricWeight and ChargeableWeight are copied as given, like the other weights.
            ' Neither is worked out here from the volumes or from the net and gross weights.
            ' Sending NetWeight 100 and GrossWeight 120 with TareWeight Nothing leaves tare empty,
            ' not 20.
            inValue.VolumetricWeight = VolumetricWeight
            inValue.VolumetricWeightLBS = VolumetricWeightLBS
            inValue.ChargeableWeight = ChargeableWeight
            inValue.ChargeableWeightLBS = ChargeableWeightLBS
            ' ShippingContainerNo, ContainerSealNo, ContainerISOType and ContainerMode are
            ' Strings. ShippingContainerTime is a Nullable Date, and its whole value, time of day
            ' included, is copied.
            inValue.ShippingContainerNo = ShippingContainerNo
            inValue.ShippingContainerTime = ShippingContainerTime
            inValue.ContainerSealNo = ContainerSealNo
            inValue.ContainerISOType = ContainerISOType
            inValue.ContainerMode = ContainerMode
            inValue.GroupageNo = GroupageNo
            ' The three agent dates are independent Nullable dates. Setting one neither sets nor
            ' clears the others.
            inValue.AgentFaxedDate = AgentFaxedDate
            inValue.AgentInstructedDate = AgentInstructedDate
            inValue.AgentCourieredDate = AgentCourieredDate
            ' NumberPieces and NumberCases are Nullable Integers, so 0 and Nothing are different
            ' values here: 0 sends a count of zero and Nothing sends no count. PackUnits beside
            ' them is a String.
            inValue.NumberPieces = NumberPieces
            inValue.NumberCases = NumberCases
            inValue.PackUnits = PackUnits
            ' Five bill numbers follow, each a String copied as given. None is compared with
            ' another, so a house bill equal to the master house bill is sent as it stands.
            inValue.HouseBillNo = HouseBillNo
            inValue.MasterHouseBillNo = MasterHouseBillNo
            inValue.OceanBillNo = OceanBillNo
            inValue.MAWBNo = MAWBNo
            inValue.HAWBNo = HAWBNo
            ' C3FormSent is typed Nullable(Of Date), not Boolean, so the caller passes a date or
            ' Nothing.
            inValue.C3FormSent = C3FormSent
            ' Duty and InsuredValue are Nullable Decimal, so an amount such as 12.50 keeps its
            ' exact decimal digits with no floating-point rounding in this proxy.
            inValue.Duty = Duty
            inValue.ClearedDate = ClearedDate
            inValue.ClearedReferenceNo = ClearedReferenceNo
            ' DutyInvoiceTo is a free String and is not tied to any of the party IDs above.
            inValue.DutyInvoiceTo = DutyInvoiceTo
            inValue.InsuredValue = InsuredValue
            inValue.DeliveryToStoreDate = DeliveryToStoreDate
            inValue.DeliveryToClientDate = DeliveryToClientDate
            ' These quarantine flags are Nullable Booleans, so each has three states. Nothing
            ' reaches the request as null, which is distinct from False.
            inValue.QuarantineFumigation = QuarantineFumigation
            inValue.QuarantinePerishable = QuarantinePerishable
            inValue.QuarantineFlammable = QuarantineFlammable
            inValue.QuarantinePersonalEffects = QuarantinePersonalEffects
            inValue.QuarantineHazardous = QuarantineHazardous
            inValue.QuarantineTimber = QuarantineTimber
            ' Unlike the six flags above, QuarantineClearedDate is a date. No link between them is
            ' enforced, so a cleared date can be sent with every flag Nothing.
            inValue.QuarantineClearedDate = QuarantineClearedDate
            ' Both airwaybill flags are three-state Nullable Booleans, like the quarantine flags,
            ' so Nothing and False stay distinct.
            inValue.AirwaybillPrepaidWT = AirwaybillPrepaidWT
            inValue.AirwaybillPrepaidOther = AirwaybillPrepaidOther
            inValue.CustomsRegNo = CustomsRegNo
            inValue.AirwaybillNotes1 = AirwaybillNotes1
            inValue.AirwaybillNotes2 = AirwaybillNotes2
            inValue.IATARate = IATARate
            ' The passport block holds ten members: seven Strings and three Nullable dates. Its
            ' names are separate from Firstname and Surname above, and nothing here copies one set
            ' into the other. No check ensures that the expiry date falls after the issue date.
            inValue.ClientPassportNumber = ClientPassportNumber
            inValue.ClientPassportCode = ClientPassportCode
            inValue.ClientPassportAuthority = ClientPassportAuthority
            inValue.ClientPassportNationality = ClientPassportNationality
            inValue.ClientPassportFirstnames = ClientPassportFirstnames
            inValue.ClientPassportSurname = ClientPassportSurname
            inValue.ClientPassportDateOfBirth = ClientPassportDateOfBirth
            inValue.ClientPassportPlaceOfBirth = ClientPassportPlaceOfBirth
            inValue.ClientPassportIssueDate = ClientPassportIssueDate
            inValue.ClientPassportExpiryDate = ClientPassportExpiryDate
            ' ActualArrivalDate is a member apart from EstDateArrival. Setting one does not fill
            ' in the other.
            inValue.ActualArrivalDate = ActualArrivalDate
            inValue.ContainerClearedToWarehouseDate = ContainerClearedToWarehouseDate
            inValue.DeliveryDateOffered = DeliveryDateOffered
            inValue.DeliveryDateAgreed = DeliveryDateAgreed
            ' CustomsFormReceived and CustomsFormReceivedDate are separate members, as are
            ' ShipmentMovedToStore and its date. Nothing here keeps them in step, so True with a
            ' Nothing date, or False with a date, is sent as passed.
            inValue.CustomsFormReceived = CustomsFormReceived
            inValue.CustomsFormReceivedDate = CustomsFormReceivedDate
            inValue.ShipmentMovedToStore = ShipmentMovedToStore
            inValue.ShipmentMovedToStoreDate = ShipmentMovedToStoreDate
            ' NESCertificateNumber and the flight transfer number are Strings. FlightTransferDate
            ' between them is a Nullable date.
            inValue.NESCertificateNumber = NESCertificateNumber
            inValue.FlightTransferDate = FlightTransferDate
            inValue.FlightTransferNo = FlightTransferNo
            inValue.CustomsExceptions = CustomsExceptions
            ' OriginDeliveryToStoreDate is a member apart from DeliveryToStoreDate above, and each
            ' takes only its own parameter.
            inValue.OriginDeliveryToStoreDate = OriginDeliveryToStoreDate
            inValue.OriginCutOffDate = OriginCutOffDate
            ' This is the last assignment, matched with the final parameter. A member added to the
            ' request needs both a parameter and a line here before its value can be sent.
            inValue.ArrivalAtTerminalDate = ArrivalAtTerminalDate
            ' The cast to Service1Soap routes the built request through this class's own
            ' implementation of the interface member, the request overload above, which hands it
            ' to the channel. With that single path, a change made in the request overload also
            ' applies to callers of this flattened form. The call blocks until the service replies
            ' or the binding's send timeout expires.
            Dim retVal As WindowsApplication1.DrareNexLiveServer.JobSyncInsertResponse = CType(Me,WindowsApplication1.DrareNexLiveServer.Service1Soap).JobSyncInsert(inValue)
            ' Only JobSyncInsertResult reaches the caller. Anything else on the response object is
            ' dropped here.
            Return retVal.JobSyncInsertResult
        End Function
        
        ''' <summary>
        ''' Takes the wire request object directly and is hidden from IntelliSense when advanced
        ''' members are hidden. The flattened overload below builds this request and calls it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function JobSyncUpdate(ByVal request As WindowsApplication1.DrareNexLiveServer.JobSyncUpdateRequest) As WindowsApplication1.DrareNexLiveServer.JobSyncUpdateResponse Implements WindowsApplication1.DrareNexLiveServer.Service1Soap.JobSyncUpdate
            ' The flattened JobSyncUpdate routes through this method, so both forms of the full
            ' update reach the channel at this one point. The whole response object is returned
            ' here.
            Return MyBase.Channel.JobSyncUpdate(request)
        End Function
        
        ''' <summary>
        ''' Takes the same parameter list as the flattened JobSyncInsert overload but fills a
        ''' JobSyncUpdateRequest. A field added to one list usually needs adding to the other, and
        ''' to the copying code in both.
        ''' </summary>
        Public Function JobSyncUpdate(ByVal MoverIDOrigin As System.Nullable(Of Integer), ByVal JobIDOrigin As System.Nullable(Of Integer), ByVal MoverIDConsolidation As System.Nullable(Of Integer), ByVal JobIDConsolidation As System.Nullable(Of Integer), ByVal MoverIDTransit As System.Nullable(Of Integer), ByVal JobIDTransit As System.Nullable(Of Integer), ByVal MoverIDDestination As System.Nullable(Of Integer), ByVal JobIDDestination As System.Nullable(Of Integer), ByVal JobTypeID As System.Nullable(Of Integer), ByVal JobRefID As String, ByVal ClientID As System.Nullable(Of Integer), ByVal EntryDate As System.Nullable(Of Date), ByVal SpecialInstructions As String, ByVal Equipment As String, ByVal JobCube As String, ByVal CompanyName As String, ByVal Title As String, ByVal Firstname As String, ByVal Surname As String, ByVal Position As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Address3 As String, ByVal Address4 As String, ByVal Postcode As String, ByVal CountryID As System.Nullable(Of Integer), ByVal Zone As String, ByVal Telephone As String, ByVal Mobile As String, ByVal Fax As String, ByVal Email As String, ByVal DirectionNotes As String, ByVal BuildingType As String, ByVal Access As String, ByVal Parking As String, ByVal DCompanyName As String, ByVal DTitle As String, ByVal DFirstname As String, ByVal DSurname As String, ByVal DPosition As String, ByVal DAddress1 As String, ByVal DAddress2 As String, ByVal DAddress3 As String, ByVal DAddress4 As String, ByVal DPostcode As String, ByVal DCountryID As System.Nullable(Of Integer), ByVal DZone As String, ByVal DTelephone As String, ByVal DMobile As String, ByVal DFax As String, ByVal DEmail As String, ByVal DDirectionNotes As String, ByVal DBuildingType As String, ByVal DAccess As String, ByVal DParking As String, ByVal Terms As String, ByVal ShippingAgentID As System.Nullable(Of Integer), ByVal ShippingAgent As String, ByVal ShippingContact As String, ByVal ShippingAddress1 As String, ByVal ShippingAddress2 As String, ByVal ShippingAddress3 As String, ByVal ShippingAddress4 As String, ByVal ShippingPostcode As String, ByVal ShippingCountryID As System.Nullable(Of Integer), ByVal ShippingLocationID As String, ByVal ShippingTelephone As String, ByVal ShippingFax As String, ByVal ShippingEmail As String, ByVal ShippingLineID As System.Nullable(Of Integer), ByVal ShippingLine As String, ByVal ShippingLineContact As String, ByVal ShippingLineAddress1 As String, ByVal ShippingLineAddress2 As String, ByVal ShippingLineAddress3 As String, ByVal ShippingLineAddress4 As String, ByVal ShippingLinePostcode As String, ByVal ShippingLineCountryID As System.Nullable(Of Integer), ByVal ShippingLineLocationID As String, ByVal ShippingLineTelephone As String, ByVal ShippingLineFax As String, ByVal ShippingLineEmail As String, ByVal ShippingConID As System.Nullable(Of Integer), ByVal ShippingCon As String, ByVal ShippingConContact As String, ByVal ShippingConAddress1 As String, ByVal ShippingConAddress2 As String, ByVal ShippingConAddress3 As String, ByVal ShippingConAddress4 As String, ByVal ShippingConPostcode As String, ByVal ShippingConCountryID As System.Nullable(Of Integer), ByVal ShippingConLocationID As String, ByVal ShippingConTelephone As String, ByVal ShippingConFax As String, ByVal ShippingConEmail As String, ByVal ShippingAgentDestID As System.Nullable(Of Integer), ByVal ShippingAgentDest As String, ByVal ShippingContactDest As String, ByVal ShippingDestAddress1 As String, ByVal ShippingDestAddress2 As String, ByVal ShippingDestAddress3 As String, ByVal ShippingDestAddress4 As String, ByVal ShippingDestPostcode As String, ByVal ShippingDestCountryID As System.Nullable(Of Integer), ByVal ShippingDestLocationID As String, ByVal ShippingTelephoneDest As String, ByVal ShippingFaxDest As String, ByVal ShippingEmailDest As String, ByVal ShippingType As String, ByVal VesselNo As String, ByVal Vessel As String, ByVal VesselVoyageNo As String, ByVal BookingRef As String, ByVal ACNID As String, ByVal BillOfLading As String, ByVal LoadingDate As System.Nullable(Of Date), ByVal PortDepartureCode As String, ByVal PortDeparture As String, ByVal PortArrivalCode As String, ByVal PortArrival As String, ByVal PortDischargeCode As String, ByVal PortDischarge As String, ByVal EstDateDepart As System.Nullable(Of Date), ByVal EstDateArrival As System.Nullable(Of Date), ByVal NetVolumeFt As System.Nullable(Of Decimal), ByVal NetVolumeM As System.Nullable(Of Decimal), ByVal GrossVolumeFt As System.Nullable(Of Decimal), ByVal GrossVolumeM As System.Nullable(Of Decimal), ByVal ChargeableVolumeFt As System.Nullable(Of Decimal), ByVal ChargeableVolumeM As System.Nullable(Of Decimal), ByVal NetWeight As System.Nullable(Of Decimal), ByVal NetWeightLBS As System.Nullable(Of Decimal), ByVal TareWeight As System.Nullable(Of Decimal), ByVal TareWeightLBS As System.Nullable(Of Decimal), ByVal GrossWeight As System.Nullable(Of Decimal), ByVal GrossWeightLBS As System.Nullable(Of Decimal), ByVal VolumetricWeight As System.Nullable(Of Decimal), ByVal VolumetricWeightLBS As System.Nullable(Of Decimal), ByVal ChargeableWeight As System.Nullable(Of Decimal), ByVal ChargeableWeightLBS As System.Nullable(Of Decimal), ByVal ShippingContainerNo As String, ByVal ShippingContainerTime As System.Nullable(Of Date), ByVal ContainerSealNo As String, ByVal ContainerISOType As String, ByVal ContainerMode As String, ByVal GroupageNo As String, ByVal AgentFaxedDate As System.Nullable(Of Date), ByVal AgentInstructedDate As System.Nullable(Of Date), ByVal AgentCourieredDate As System.Nullable(Of Date), ByVal NumberPieces As System.Nullable(Of Integer), ByVal NumberCases As System.Nullable(Of Integer), ByVal PackUnits As String, ByVal HouseBillNo As String, ByVal MasterHouseBillNo As String, ByVal OceanBillNo As String, ByVal MAWBNo As String, ByVal HAWBNo As String, ByVal C3FormSent As System.Nullable(Of Date), ByVal Duty As System.Nullable(Of Decimal), ByVal ClearedDate As System.Nullable(Of Date), ByVal ClearedReferenceNo As String, ByVal DutyInvoiceTo As String, ByVal InsuredValue As System.Nullable(Of Decimal), ByVal DeliveryToStoreDate As System.Nullable(Of Date), ByVal DeliveryToClientDate As System.Nullable(Of Date), ByVal QuarantineFumigation As System.Nullable(Of Boolean), ByVal QuarantinePerishable As System.Nullable(Of Boolean), ByVal QuarantineFlammable As System.Nullable(Of Boolean), ByVal QuarantinePersonalEffects As System.Nullable(Of Boolean), ByVal QuarantineHazardous As System.Nullable(Of Boolean), ByVal QuarantineTimber As System.Nullable(Of Boolean), ByVal QuarantineClearedDate As System.Nullable(Of Date), ByVal AirwaybillPrepaidWT As System.Nullable(Of Boolean), ByVal AirwaybillPrepaidOther As System.Nullable(Of Boolean), ByVal CustomsRegNo As String, ByVal AirwaybillNotes1 As String, ByVal AirwaybillNotes2 As String, ByVal IATARate As String, ByVal ClientPassportNumber As String, ByVal ClientPassportCode As String, ByVal ClientPassportAuthority As String, ByVal ClientPassportNationality As String, ByVal ClientPassportFirstnames As String, ByVal ClientPassportSurname As String, ByVal ClientPassportDateOfBirth As System.Nullable(Of Date), ByVal ClientPassportPlaceOfBirth As String, ByVal ClientPassportIssueDate As System.Nullable(Of Date), ByVal ClientPassportExpiryDate As System.Nullable(Of Date), ByVal ActualArrivalDate As System.Nullable(Of Date), ByVal ContainerClearedToWarehouseDate As System.Nullable(Of Date), ByVal DeliveryDateOffered As System.Nullable(Of Date), ByVal DeliveryDateAgreed As System.Nullable(Of Date), ByVal CustomsFormReceived As System.Nullable(Of Boolean), ByVal CustomsFormReceivedDate As System.Nullable(Of Date), ByVal ShipmentMovedToStore As System.Nullable(Of Boolean), ByVal ShipmentMovedToStoreDate As System.Nullable(Of Date), ByVal NESCertificateNumber As String, ByVal FlightTransferDate As System.Nullable(Of Date), ByVal FlightTransferNo As String, ByVal CustomsExceptions As String, ByVal OriginDeliveryToStoreDate As System.Nullable(Of Date), ByVal OriginCutOffDate As System.Nullable(Of Date), ByVal ArrivalAtTerminalDate As System.Nullable(Of Date)) As Integer
            ' A new request object is built on every call. Each parameter must be copied onto it
            ' by name, or the caller's value for that member is not sent.
            Dim inValue As WindowsApplication1.DrareNexLiveServer.JobSyncUpdateRequest = New WindowsApplication1.DrareNexLiveServer.JobSyncUpdateRequest
            ' Each line below matches its counterpart in the flattened JobSyncInsert, with a
            ' JobSyncUpdateRequest as the target. Keeping the two lists alike line for line lets a
            ' side-by-side comparison show any member copied in one and not the other.
            inValue.MoverIDOrigin = MoverIDOrigin
            inValue.JobIDOrigin = JobIDOrigin
            inValue.MoverIDConsolidation = MoverIDConsolidation
            inValue.JobIDConsolidation = JobIDConsolidation
            ' Besides the insert, the full update is the only call here that carries JobIDTransit
            ' inside a job record. No agent-specific update includes it, and JobIDTransitUpdate
            ' sends it on its own.
            inValue.MoverIDTransit = MoverIDTransit
            inValue.JobIDTransit = JobIDTransit
            inValue.MoverIDDestination = MoverIDDestination
            inValue.JobIDDestination = JobIDDestination
            ' This proxy does not read the current job first. A member the caller leaves as
            ' Nothing goes out empty in this update, and nothing here restores its earlier value.
            inValue.JobTypeID = JobTypeID
            inValue.JobRefID = JobRefID
            inValue.ClientID = ClientID
            inValue.EntryDate = EntryDate
            inValue.SpecialInstructions = SpecialInstructions
            inValue.Equipment = Equipment
            inValue.JobCube = JobCube
            inValue.CompanyName = CompanyName
            inValue.Title = Title
            inValue.Firstname = Firstname
            inValue.Surname = Surname
            inValue.Position = Position
            inValue.Address1 = Address1
            inValue.Address2 = Address2
            inValue.Address3 = Address3
            inValue.Address4 = Address4
            inValue.Postcode = Postcode
            inValue.CountryID = CountryID
            inValue.Zone = Zone
            inValue.Telephone = Telephone
            inValue.Mobile = Mobile
            inValue.Fax = Fax
            inValue.Email = Email
            inValue.DirectionNotes = DirectionNotes
            inValue.BuildingType = BuildingType
            inValue.Access = Access
            inValue.Parking = Parking
            inValue.DCompanyName = DCompanyName
            inValue.DTitle = DTitle
            inValue.DFirstname = DFirstname
            inValue.DSurname = DSurname
            inValue.DPosition = DPosition
            inValue.DAddress1 = DAddress1
            inValue.DAddress2 = DAddress2
            inValue.DAddress3 = DAddress3
            inValue.DAddress4 = DAddress4
            inValue.DPostcode = DPostcode
            inValue.DCountryID = DCountryID
            inValue.DZone = DZone
            inValue.DTelephone = DTelephone
            inValue.DMobile = DMobile
            inValue.DFax = DFax
            inValue.DEmail = DEmail
            inValue.DDirectionNotes = DDirectionNotes
            inValue.DBuildingType = DBuildingType
            inValue.DAccess = DAccess
            inValue.DParking = DParking
            inValue.Terms = Terms
            ' The four party blocks are copied here in the same order as in the insert, fourteen
            ' members each.
            inValue.ShippingAgentID = ShippingAgentID
            inValue.ShippingAgent = ShippingAgent
            inValue.ShippingContact = ShippingContact
            inValue.ShippingAddress1 = ShippingAddress1
            inValue.ShippingAddress2 = ShippingAddress2
            inValue.ShippingAddress3 = ShippingAddress3
            inValue.ShippingAddress4 = ShippingAddress4
            inValue.ShippingPostcode = ShippingPostcode
            inValue.ShippingCountryID = ShippingCountryID
            inValue.ShippingLocationID = ShippingLocationID
            inValue.ShippingTelephone = ShippingTelephone
            inValue.ShippingFax = ShippingFax
            inValue.ShippingEmail = ShippingEmail
            inValue.ShippingLineID = ShippingLineID
            inValue.ShippingLine = ShippingLine
            inValue.ShippingLineContact = ShippingLineContact
            inValue.ShippingLineAddress1 = ShippingLineAddress1
            inValue.ShippingLineAddress2 = ShippingLineAddress2
            inValue.ShippingLineAddress3 = ShippingLineAddress3
            inValue.ShippingLineAddress4 = ShippingLineAddress4
            inValue.ShippingLinePostcode = ShippingLinePostcode
            inValue.ShippingLineCountryID = ShippingLineCountryID
            inValue.ShippingLineLocationID = ShippingLineLocationID
            inValue.ShippingLineTelephone = ShippingLineTelephone
            inValue.ShippingLineFax = ShippingLineFax
            inValue.ShippingLineEmail = ShippingLineEmail
            inValue.ShippingConID = ShippingConID
            inValue.ShippingCon = ShippingCon
            inValue.ShippingConContact = ShippingConContact
            inValue.ShippingConAddress1 = ShippingConAddress1
            inValue.ShippingConAddress2 = ShippingConAddress2
            inValue.ShippingConAddress3 = ShippingConAddress3
            inValue.ShippingConAddress4 = ShippingConAddress4
            inValue.ShippingConPostcode = ShippingConPostcode
            inValue.ShippingConCountryID = ShippingConCountryID
            inValue.ShippingConLocationID = ShippingConLocationID
            inValue.ShippingConTelephone = ShippingConTelephone
            inValue.ShippingConFax = ShippingConFax
            inValue.ShippingConEmail = ShippingConEmail
            inValue.ShippingAgentDestID = ShippingAgentDestID
            inValue.ShippingAgentDest = ShippingAgentDest
            inValue.ShippingContactDest = ShippingContactDest
            inValue.ShippingDestAddress1 = ShippingDestAddress1
            inValue.ShippingDestAddress2 = ShippingDestAddress2
            inValue.ShippingDestAddress3 = ShippingDestAddress3
            inValue.ShippingDestAddress4 = ShippingDestAddress4
            inValue.ShippingDestPostcode = ShippingDestPostcode
            inValue.ShippingDestCountryID = ShippingDestCountryID
            inValue.ShippingDestLocationID = ShippingDestLocationID
            inValue.ShippingTelephoneDest = ShippingTelephoneDest
            inValue.ShippingFaxDest = ShippingFaxDest
            inValue.ShippingEmailDest = ShippingEmailDest
            inValue.ShippingType = ShippingType
            inValue.VesselNo = VesselNo
            inValue.Vessel = Vessel
            inValue.VesselVoyageNo = VesselVoyageNo
            inValue.BookingRef = BookingRef
            inValue.ACNID = ACNID
            inValue.BillOfLading = BillOfLading
            inValue.LoadingDate = LoadingDate
            inValue.PortDepartureCode = PortDepartureCode
            inValue.PortDeparture = PortDeparture
            inValue.PortArrivalCode = PortArrivalCode
            inValue.PortArrival = PortArrival
            inValue.PortDischargeCode = PortDischargeCode
            inValue.PortDischarge = PortDischarge
            inValue.EstDateDepart = EstDateDepart
            inValue.EstDateArrival = EstDateArrival
            ' As in the insert, the volume and weight pairs are sent without conversion. Updating
            ' only the metric member of a pair leaves the other member empty in this request,
            ' since nothing is read back from the job.
            inValue.NetVolumeFt = NetVolumeFt
            inValue.NetVolumeM = NetVolumeM
            inValue.GrossVolumeFt = GrossVolumeFt
            inValue.GrossVolumeM = GrossVolumeM
            inValue.ChargeableVolumeFt = ChargeableVolumeFt
            inValue.ChargeableVolumeM = ChargeableVolumeM
            inValue.NetWeight = NetWeight
            inValue.NetWeightLBS = NetWeightLBS
            inValue.TareWeight = TareWeight
            inValue.TareWeightLBS = TareWeightLBS
            inValue.GrossWeight = GrossWeight
            inValue.GrossWeightLBS = GrossWeightLBS
            inValue.VolumetricWeight = VolumetricWeight
            inValue.VolumetricWeightLBS = VolumetricWeightLBS
            inValue.ChargeableWeight = ChargeableWeight
            inValue.ChargeableWeightLBS = ChargeableWeightLBS
            inValue.ShippingContainerNo = ShippingContainerNo
            inValue.ShippingContainerTime = ShippingContainerTime
            inValue.ContainerSealNo = ContainerSealNo
            inValue.ContainerISOType = ContainerISOType
            inValue.ContainerMode = ContainerMode
            inValue.GroupageNo = GroupageNo
            inValue.AgentFaxedDate = AgentFaxedDate
            inValue.AgentInstructedDate = AgentInstructedDate
            inValue.AgentCourieredDate = AgentCourieredDate
            inValue.NumberPieces = NumberPieces
            inValue.NumberCases = NumberCases
            inValue.PackUnits = PackUnits
            inValue.HouseBillNo = HouseBillNo
            inValue.MasterHouseBillNo = MasterHouseBillNo
            inValue.OceanBillNo = OceanBillNo
            inValue.MAWBNo = MAWBNo
            inValue.HAWBNo = HAWBNo
            inValue.C3FormSent = C3FormSent
            inValue.Duty = Duty
            inValue.ClearedDate = ClearedDate
            inValue.ClearedReferenceNo = ClearedReferenceNo
            inValue.DutyInvoiceTo = DutyInvoiceTo
            inValue.InsuredValue = InsuredValue
            inValue.DeliveryToStoreDate = DeliveryToStoreDate
            inValue.DeliveryToClientDate = DeliveryToClientDate
            ' The quarantine flags keep their three states here as in the insert, so Nothing sends
            ' no value rather than False.
            inValue.QuarantineFumigation = QuarantineFumigation
            inValue.QuarantinePerishable = QuarantinePerishable
            inValue.QuarantineFlammable = QuarantineFlammable
            inValue.QuarantinePersonalEffects = QuarantinePersonalEffects
            inValue.QuarantineHazardous = QuarantineHazardous
            inValue.QuarantineTimber = QuarantineTimber
            inValue.QuarantineClearedDate = QuarantineClearedDate
            inValue.AirwaybillPrepaidWT = AirwaybillPrepaidWT
            inValue.AirwaybillPrepaidOther = AirwaybillPrepaidOther
            inValue.CustomsRegNo = CustomsRegNo
            inValue.AirwaybillNotes1 = AirwaybillNotes1
            inValue.AirwaybillNotes2 = AirwaybillNotes2
            inValue.IATARate = IATARate
            inValue.ClientPassportNumber = ClientPassportNumber
            inValue.ClientPassportCode = ClientPassportCode
            inValue.ClientPassportAuthority = ClientPassportAuthority
            inValue.ClientPassportNationality = ClientPassportNationality
            inValue.ClientPassportFirstnames = ClientPassportFirstnames
            inValue.ClientPassportSurname = ClientPassportSurname
            inValue.ClientPassportDateOfBirth = ClientPassportDateOfBirth
            inValue.ClientPassportPlaceOfBirth = ClientPassportPlaceOfBirth
            inValue.ClientPassportIssueDate = ClientPassportIssueDate
            inValue.ClientPassportExpiryDate = ClientPassportExpiryDate
            inValue.ActualArrivalDate = ActualArrivalDate
            inValue.ContainerClearedToWarehouseDate = ContainerClearedToWarehouseDate
            inValue.DeliveryDateOffered = DeliveryDateOffered
            inValue.DeliveryDateAgreed = DeliveryDateAgreed
            ' The received flag and its date, like the store-movement flag and its date, are
            ' copied independently in this update too.
            inValue.CustomsFormReceived = CustomsFormReceived
            inValue.CustomsFormReceivedDate = CustomsFormReceivedDate
            inValue.ShipmentMovedToStore = ShipmentMovedToStore
            inValue.ShipmentMovedToStoreDate = ShipmentMovedToStoreDate
            inValue.NESCertificateNumber = NESCertificateNumber
            inValue.FlightTransferDate = FlightTransferDate
            inValue.FlightTransferNo = FlightTransferNo
            inValue.CustomsExceptions = CustomsExceptions
            inValue.OriginDeliveryToStoreDate = OriginDeliveryToStoreDate
            inValue.OriginCutOffDate = OriginCutOffDate
            ' The last member copied, as in the insert. Both lists end at ArrivalAtTerminalDate
            ' and must be extended together.
            inValue.ArrivalAtTerminalDate = ArrivalAtTerminalDate
            ' The cast to Service1Soap sends the request through the request overload of
            ' JobSyncUpdate above, so both overloads share one route to the channel.
            Dim retVal As WindowsApplication1.DrareNexLiveServer.JobSyncUpdateResponse = CType(Me,WindowsApplication1.DrareNexLiveServer.Service1Soap).JobSyncUpdate(inValue)
            ' Only JobSyncUpdateResult reaches the caller. Anything else on the response object is
            ' dropped here.
            Return retVal.JobSyncUpdateResult
        End Function
        
        ''' <summary>
        ''' Takes no arguments, so which rows and columns come back is decided entirely by the
        ''' service. The DataTable is returned without any filtering or checking here.
        ''' </summary>
        Public Function JobSyncData() As System.Data.DataTable Implements WindowsApplication1.DrareNexLiveServer.Service1Soap.JobSyncData
            ' No argument list is written after JobSyncData. Visual Basic allows empty parentheses
            ' to be left out, so this still invokes the operation, and the caller receives the
            ' DataTable the channel returns.
            Return MyBase.Channel.JobSyncData
        End Function
        
        ''' <summary>
        ''' Both arguments are plain Integer, so neither can be Nothing, and a Nothing passed from
        ''' the caller's side arrives as 0. The Boolean result is returned exactly as the service
        ''' gave it.
        ''' </summary>
        Public Function JobIDOriginUpdate(ByVal intJobID As Integer, ByVal intJobIDOrigin As Integer) As Boolean Implements WindowsApplication1.DrareNexLiveServer.Service1Soap.JobIDOriginUpdate
            ' Each of the four ID calls sends just intJobID and one other Integer. That message is
            ' far smaller than those of the sync calls, which carry whole blocks of fields.
            Return MyBase.Channel.JobIDOriginUpdate(intJobID, intJobIDOrigin)
        End Function
        
        ''' <summary>
        ''' Both arguments are plain Integer and cannot be null. The Boolean result is passed back
        ''' unchanged.
        ''' </summary>
        Public Function JobIDConsolidationUpdate(ByVal intJobID As Integer, ByVal intJobIDConsolidation As Integer) As Boolean Implements WindowsApplication1.DrareNexLiveServer.Service1Soap.JobIDConsolidationUpdate
            ' The Boolean is passed back as given. A False reply raises nothing here, so the
            ' caller must test the value.
            Return MyBase.Channel.JobIDConsolidationUpdate(intJobID, intJobIDConsolidation)
        End Function
        
        ''' <summary>
        ''' Both arguments are plain Integer and cannot be null. The Boolean result is passed back
        ''' unchanged.
        ''' </summary>
        Public Function JobIDTransitUpdate(ByVal intJobID As Integer, ByVal intJobIDTransit As Integer) As Boolean Implements WindowsApplication1.DrareNexLiveServer.Service1Soap.JobIDTransitUpdate
            ' This is the only call here that sends a transit job ID on its own. No agent-specific
            ' sync call carries JobIDTransit.
            Return MyBase.Channel.JobIDTransitUpdate(intJobID, intJobIDTransit)
        End Function
        
        ''' <summary>
        ''' Both arguments are plain Integer and cannot be null. The Boolean result is passed back
        ''' unchanged.
        ''' </summary>
        Public Function JobIDDestinationUpdate(ByVal intJobID As Integer, ByVal intJobIDDestination As Integer) As Boolean Implements WindowsApplication1.DrareNexLiveServer.Service1Soap.JobIDDestinationUpdate
            ' intJobIDDestination is a plain Integer, although JobIDDestination is Nullable in the
            ' sync calls. This call therefore has no way to send an empty value, only a number
            ' such as 0.
            Return MyBase.Channel.JobIDDestinationUpdate(intJobID, intJobIDDestination)
        End Function
        
        ''' <summary>
        ''' Takes the wire request object directly and is hidden from IntelliSense when advanced
        ''' members are hidden. The flattened overload below builds this request and calls it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function JobSyncUpdateByOriginAgent(ByVal request As WindowsApplication1.DrareNexLiveServer.JobSyncUpdateByOriginAgentRequest) As WindowsApplication1.DrareNexLiveServer.JobSyncUpdateByOriginAgentResponse Implements WindowsApplication1.DrareNexLiveServer.Service1Soap.JobSyncUpdateByOriginAgent
            ' A caller that already holds a filled JobSyncUpdateByOriginAgentRequest can call this
            ' directly and skip the long parameter list. The full response object comes back, not
            ' only its result.
            Return MyBase.Channel.JobSyncUpdateByOriginAgent(request)
        End Function
        
        ''' <summary>
        ''' Origin agent's partial update. The only identifiers it carries are MoverIDOrigin,
        ''' JobIDOrigin and MoverIDConsolidation, with no JobIDConsolidation or any transit or
        ''' destination IDs. It has no shipping line, vessel, port, container or bill fields, and
        ''' none of the destination clearance or delivery fields. A field not in this list cannot be
        ''' changed through this call.
        ''' </summary>
        Public Function JobSyncUpdateByOriginAgent(ByVal MoverIDOrigin As System.Nullable(Of Integer), ByVal JobIDOrigin As System.Nullable(Of Integer), ByVal MoverIDConsolidation As System.Nullable(Of Integer), ByVal JobTypeID As System.Nullable(Of Integer), ByVal JobRefID As String, ByVal ClientID As System.Nullable(Of Integer), ByVal EntryDate As System.Nullable(Of Date), ByVal SpecialInstructions As String, ByVal Equipment As String, ByVal JobCube As String, ByVal CompanyName As String, ByVal Title As String, ByVal Firstname As String, ByVal Surname As String, ByVal Position As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Address3 As String, ByVal Address4 As String, ByVal Postcode As String, ByVal CountryID As System.Nullable(Of Integer), ByVal Zone As String, ByVal Telephone As String, ByVal Mobile As String, ByVal Fax As String, ByVal Email As String, ByVal DirectionNotes As String, ByVal BuildingType As String, ByVal Access As String, ByVal Parking As String, ByVal DCompanyName As String, ByVal DTitle As String, ByVal DFirstname As String, ByVal DSurname As String, ByVal DPosition As String, ByVal DAddress1 As String, ByVal DAddress2 As String, ByVal DAddress3 As String, ByVal DAddress4 As String, ByVal DPostcode As String, ByVal DCountryID As System.Nullable(Of Integer), ByVal DZone As String, ByVal DTelephone As String, ByVal DMobile As String, ByVal DFax As String, ByVal DEmail As String, ByVal DDirectionNotes As String, ByVal DBuildingType As String, ByVal DAccess As String, ByVal DParking As String, ByVal Terms As String, ByVal ShippingAgentID As System.Nullable(Of Integer), ByVal ShippingAgent As String, ByVal ShippingContact As String, ByVal ShippingAddress1 As String, ByVal ShippingAddress2 As String, ByVal ShippingAddress3 As String, ByVal ShippingAddress4 As String, ByVal ShippingPostcode As String, ByVal ShippingCountryID As System.Nullable(Of Integer), ByVal ShippingLocationID As String, ByVal ShippingTelephone As String, ByVal ShippingFax As String, ByVal ShippingEmail As String, ByVal ShippingConID As System.Nullable(Of Integer), ByVal ShippingCon As String, ByVal ShippingConContact As String, ByVal ShippingConAddress1 As String, ByVal ShippingConAddress2 As String, ByVal ShippingConAddress3 As String, ByVal ShippingConAddress4 As String, ByVal ShippingConPostcode As String, ByVal ShippingConCountryID As System.Nullable(Of Integer), ByVal ShippingConLocationID As String, ByVal ShippingConTelephone As String, ByVal ShippingConFax As String, ByVal ShippingConEmail As String, ByVal ShippingType As String, ByVal NetVolumeFt As System.Nullable(Of Decimal), ByVal NetVolumeM As System.Nullable(Of Decimal), ByVal GrossVolumeFt As System.Nullable(Of Decimal), ByVal GrossVolumeM As System.Nullable(Of Decimal), ByVal ChargeableVolumeFt As System.Nullable(Of Decimal), ByVal ChargeableVolumeM As System.Nullable(Of Decimal), ByVal NetWeight As System.Nullable(Of Decimal), ByVal NetWeightLBS As System.Nullable(Of Decimal), ByVal TareWeight As System.Nullable(Of Decimal), ByVal TareWeightLBS As System.Nullable(Of Decimal), ByVal GrossWeight As System.Nullable(Of Decimal), ByVal GrossWeightLBS As System.Nullable(Of Decimal), ByVal VolumetricWeight As System.Nullable(Of Decimal), ByVal VolumetricWeightLBS As System.Nullable(Of Decimal), ByVal ChargeableWeight As System.Nullable(Of Decimal), ByVal ChargeableWeightLBS As System.Nullable(Of Decimal), ByVal AgentFaxedDate As System.Nullable(Of Date), ByVal AgentInstructedDate As System.Nullable(Of Date), ByVal AgentCourieredDate As System.Nullable(Of Date), ByVal NumberPieces As System.Nullable(Of Integer), ByVal NumberCases As System.Nullable(Of Integer), ByVal PackUnits As String, ByVal C3FormSent As System.Nullable(Of Date), ByVal DutyInvoiceTo As String, ByVal InsuredValue As System.Nullable(Of Decimal), ByVal QuarantineFumigation As System.Nullable(Of Boolean), ByVal QuarantinePerishable As System.Nullable(Of Boolean), ByVal QuarantineFlammable As System.Nullable(Of Boolean), ByVal QuarantinePersonalEffects As System.Nullable(Of Boolean), ByVal QuarantineHazardous As System.Nullable(Of Boolean), ByVal QuarantineTimber As System.Nullable(Of Boolean), ByVal ClientPassportNumber As String, ByVal ClientPassportCode As String, ByVal ClientPassportAuthority As String, ByVal ClientPassportNationality As String, ByVal ClientPassportFirstnames As String, ByVal ClientPassportSurname As String, ByVal ClientPassportDateOfBirth As System.Nullable(Of Date), ByVal ClientPassportPlaceOfBirth As String, ByVal ClientPassportIssueDate As System.Nullable(Of Date), ByVal ClientPassportExpiryDate As System.Nullable(Of Date), ByVal CustomsFormReceived As System.Nullable(Of Boolean), ByVal CustomsFormReceivedDate As System.Nullable(Of Date), ByVal OriginDeliveryToStoreDate As System.Nullable(Of Date), ByVal OriginCutOffDate As System.Nullable(Of Date), ByVal ArrivalAtTerminalDate As System.Nullable(Of Date)) As Integer
            ' A new request object is built on every call. Each parameter must be copied onto it
            ' by name, or the caller's value for that member is not sent.
            Dim inValue As WindowsApplication1.DrareNexLiveServer.JobSyncUpdateByOriginAgentRequest = New WindowsApplication1.DrareNexLiveServer.JobSyncUpdateByOriginAgentRequest
            ' Checked against the shown signatures, the three agent calls share no parameter.
            ' Together they cover every member of the full update except JobIDTransit, which only
            ' the full calls and JobIDTransitUpdate carry.
            inValue.MoverIDOrigin = MoverIDOrigin
            inValue.JobIDOrigin = JobIDOrigin
            inValue.MoverIDConsolidation = MoverIDConsolidation
            ' The job, client and D-prefixed blocks are copied here in full, with the same members
            ' as in the full update.
            inValue.JobTypeID = JobTypeID
            inValue.JobRefID = JobRefID
            inValue.ClientID = ClientID
            inValue.EntryDate = EntryDate
            inValue.SpecialInstructions = SpecialInstructions
            inValue.Equipment = Equipment
            inValue.JobCube = JobCube
            inValue.CompanyName = CompanyName
            inValue.Title = Title
            inValue.Firstname = Firstname
            inValue.Surname = Surname
            inValue.Position = Position
            inValue.Address1 = Address1
            inValue.Address2 = Address2
            inValue.Address3 = Address3
            inValue.Address4 = Address4
            inValue.Postcode = Postcode
            inValue.CountryID = CountryID
            inValue.Zone = Zone
            inValue.Telephone = Telephone
            inValue.Mobile = Mobile
            inValue.Fax = Fax
            inValue.Email = Email
            inValue.DirectionNotes = DirectionNotes
            inValue.BuildingType = BuildingType
            inValue.Access = Access
            inValue.Parking = Parking
            inValue.DCompanyName = DCompanyName
            inValue.DTitle = DTitle
            inValue.DFirstname = DFirstname
            inValue.DSurname = DSurname
            inValue.DPosition = DPosition
            inValue.DAddress1 = DAddress1
            inValue.DAddress2 = DAddress2
            inValue.DAddress3 = DAddress3
            inValue.DAddress4 = DAddress4
            inValue.DPostcode = DPostcode
            inValue.DCountryID = DCountryID
            inValue.DZone = DZone
            inValue.DTelephone = DTelephone
            inValue.DMobile = DMobile
            inValue.DFax = DFax
            inValue.DEmail = DEmail
            inValue.DDirectionNotes = DDirectionNotes
            inValue.DBuildingType = DBuildingType
            inValue.DAccess = DAccess
            inValue.DParking = DParking
            inValue.Terms = Terms
            ' Only two of the four party blocks travel with this call, ShippingAgent and
            ' ShippingCon. The ShippingLine and ShippingAgentDest blocks belong to the
            ' consolidator call.
            inValue.ShippingAgentID = ShippingAgentID
            inValue.ShippingAgent = ShippingAgent
            inValue.ShippingContact = ShippingContact
            inValue.ShippingAddress1 = ShippingAddress1
            inValue.ShippingAddress2 = ShippingAddress2
            inValue.ShippingAddress3 = ShippingAddress3
            inValue.ShippingAddress4 = ShippingAddress4
            inValue.ShippingPostcode = ShippingPostcode
            inValue.ShippingCountryID = ShippingCountryID
            inValue.ShippingLocationID = ShippingLocationID
            inValue.ShippingTelephone = ShippingTelephone
            inValue.ShippingFax = ShippingFax
            inValue.ShippingEmail = ShippingEmail
            inValue.ShippingConID = ShippingConID
            inValue.ShippingCon = ShippingCon
            inValue.ShippingConContact = ShippingConContact
            inValue.ShippingConAddress1 = ShippingConAddress1
            inValue.ShippingConAddress2 = ShippingConAddress2
            inValue.ShippingConAddress3 = ShippingConAddress3
            inValue.ShippingConAddress4 = ShippingConAddress4
            inValue.ShippingConPostcode = ShippingConPostcode
            inValue.ShippingConCountryID = ShippingConCountryID
            inValue.ShippingConLocationID = ShippingConLocationID
            inValue.ShippingConTelephone = ShippingConTelephone
            inValue.ShippingConFax = ShippingConFax
            inValue.ShippingConEmail = ShippingConEmail
            ' ShippingType is carried by this call and by neither of the other two agent calls.
            inValue.ShippingType = ShippingType
            ' All six volumes and all ten weights are copied here, and no other agent call carries
            ' any of them.
            inValue.NetVolumeFt = NetVolumeFt
            inValue.NetVolumeM = NetVolumeM
            inValue.GrossVolumeFt = GrossVolumeFt
            inValue.GrossVolumeM = GrossVolumeM
            inValue.ChargeableVolumeFt = ChargeableVolumeFt
            inValue.ChargeableVolumeM = ChargeableVolumeM
            inValue.NetWeight = NetWeight
            inValue.NetWeightLBS = NetWeightLBS
            inValue.TareWeight = TareWeight
            inValue.TareWeightLBS = TareWeightLBS
            inValue.GrossWeight = GrossWeight
            inValue.GrossWeightLBS = GrossWeightLBS
            inValue.VolumetricWeight = VolumetricWeight
            inValue.VolumetricWeightLBS = VolumetricWeightLBS
            inValue.ChargeableWeight = ChargeableWeight
            inValue.ChargeableWeightLBS = ChargeableWeightLBS
            ' The three agent dates and the piece, case and pack-unit values belong to this call
            ' alone among the agent calls.
            inValue.AgentFaxedDate = AgentFaxedDate
            inValue.AgentInstructedDate = AgentInstructedDate
            inValue.AgentCourieredDate = AgentCourieredDate
            inValue.NumberPieces = NumberPieces
            inValue.NumberCases = NumberCases
            inValue.PackUnits = PackUnits
            ' C3FormSent, DutyInvoiceTo and InsuredValue come with this call, while Duty itself is
            ' only in the destination call. The two are therefore set by different calls.
            inValue.C3FormSent = C3FormSent
            inValue.DutyInvoiceTo = DutyInvoiceTo
            inValue.InsuredValue = InsuredValue
            ' The six quarantine flags are set here, but QuarantineClearedDate is not. It travels
            ' only with the destination call.
            inValue.QuarantineFumigation = QuarantineFumigation
            inValue.QuarantinePerishable = QuarantinePerishable
            inValue.QuarantineFlammable = QuarantineFlammable
            inValue.QuarantinePersonalEffects = QuarantinePersonalEffects
            inValue.QuarantineHazardous = QuarantineHazardous
            inValue.QuarantineTimber = QuarantineTimber
            ' The whole passport block belongs to this call alone among the three agent calls.
            inValue.ClientPassportNumber = ClientPassportNumber
            inValue.ClientPassportCode = ClientPassportCode
            inValue.ClientPassportAuthority = ClientPassportAuthority
            inValue.ClientPassportNationality = ClientPassportNationality
            inValue.ClientPassportFirstnames = ClientPassportFirstnames
            inValue.ClientPassportSurname = ClientPassportSurname
            inValue.ClientPassportDateOfBirth = ClientPassportDateOfBirth
            inValue.ClientPassportPlaceOfBirth = ClientPassportPlaceOfBirth
            inValue.ClientPassportIssueDate = ClientPassportIssueDate
            inValue.ClientPassportExpiryDate = ClientPassportExpiryDate
            ' The received flag and its date are both in this call, so they can be sent together.
            ' ShipmentMovedToStore and its date are only in the destination call.
            inValue.CustomsFormReceived = CustomsFormReceived
            inValue.CustomsFormReceivedDate = CustomsFormReceivedDate
            ' The three Origin and terminal dates end the list. DeliveryToStoreDate, without the
            ' Origin prefix, is set only by the destination call.
            inValue.OriginDeliveryToStoreDate = OriginDeliveryToStoreDate
            inValue.OriginCutOffDate = OriginCutOffDate
            inValue.ArrivalAtTerminalDate = ArrivalAtTerminalDate
            ' The cast to Service1Soap sends the request through the request overload above, so
            ' both forms of this call reach the channel the same way.
            Dim retVal As WindowsApplication1.DrareNexLiveServer.JobSyncUpdateByOriginAgentResponse = CType(Me,WindowsApplication1.DrareNexLiveServer.Service1Soap).JobSyncUpdateByOriginAgent(inValue)
            ' Only the result member is returned, as in the two full sync calls, and the response
            ' object itself is dropped.
            Return retVal.JobSyncUpdateByOriginAgentResult
        End Function
        
        ''' <summary>
        ''' Takes the wire request object directly and is hidden from IntelliSense when advanced
        ''' members are hidden. The flattened overload below builds this request and calls it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function JobSyncUpdateByConsolidatorAgent(ByVal request As WindowsApplication1.DrareNexLiveServer.JobSyncUpdateByConsolidatorAgentRequest) As WindowsApplication1.DrareNexLiveServer.JobSyncUpdateByConsolidatorAgentResponse Implements WindowsApplication1.DrareNexLiveServer.Service1Soap.JobSyncUpdateByConsolidatorAgent
            ' Nothing checks the request here, so a request with no members set is sent as it is.
            Return MyBase.Channel.JobSyncUpdateByConsolidatorAgent(request)
        End Function
        
        ''' <summary>
        ''' Consolidator agent's partial update. The only job identifier it carries is
        ''' JobIDConsolidation, alongside MoverIDTransit and MoverIDDestination. The rest covers the
        ''' shipping line, the destination shipping agent, vessel and ports, container, bills,
        ''' airwaybill and flight transfer. No client, address, weight or volume field travels with
        ''' it.
        ''' </summary>
        Public Function JobSyncUpdateByConsolidatorAgent(ByVal JobIDConsolidation As System.Nullable(Of Integer), ByVal MoverIDTransit As System.Nullable(Of Integer), ByVal MoverIDDestination As System.Nullable(Of Integer), ByVal ShippingLineID As System.Nullable(Of Integer), ByVal ShippingLine As String, ByVal ShippingLineContact As String, ByVal ShippingLineAddress1 As String, ByVal ShippingLineAddress2 As String, ByVal ShippingLineAddress3 As String, ByVal ShippingLineAddress4 As String, ByVal ShippingLinePostcode As String, ByVal ShippingLineCountryID As System.Nullable(Of Integer), ByVal ShippingLineLocationID As String, ByVal ShippingLineTelephone As String, ByVal ShippingLineFax As String, ByVal ShippingLineEmail As String, ByVal ShippingAgentDestID As System.Nullable(Of Integer), ByVal ShippingAgentDest As String, ByVal ShippingContactDest As String, ByVal ShippingDestAddress1 As String, ByVal ShippingDestAddress2 As String, ByVal ShippingDestAddress3 As String, ByVal ShippingDestAddress4 As String, ByVal ShippingDestPostcode As String, ByVal ShippingDestCountryID As System.Nullable(Of Integer), ByVal ShippingDestLocationID As String, ByVal ShippingTelephoneDest As String, ByVal ShippingFaxDest As String, ByVal ShippingEmailDest As String, ByVal VesselNo As String, ByVal Vessel As String, ByVal VesselVoyageNo As String, ByVal BookingRef As String, ByVal ACNID As String, ByVal BillOfLading As String, ByVal LoadingDate As System.Nullable(Of Date), ByVal PortDepartureCode As String, ByVal PortDeparture As String, ByVal PortArrivalCode As String, ByVal PortArrival As String, ByVal PortDischargeCode As String, ByVal PortDischarge As String, ByVal EstDateDepart As System.Nullable(Of Date), ByVal EstDateArrival As System.Nullable(Of Date), ByVal ShippingContainerNo As String, ByVal ShippingContainerTime As System.Nullable(Of Date), ByVal ContainerSealNo As String, ByVal ContainerISOType As String, ByVal ContainerMode As String, ByVal GroupageNo As String, ByVal HouseBillNo As String, ByVal MasterHouseBillNo As String, ByVal OceanBillNo As String, ByVal MAWBNo As String, ByVal HAWBNo As String, ByVal AirwaybillPrepaidWT As System.Nullable(Of Boolean), ByVal AirwaybillPrepaidOther As System.Nullable(Of Boolean), ByVal AirwaybillNotes1 As String, ByVal AirwaybillNotes2 As String, ByVal IATARate As String, ByVal NESCertificateNumber As String, ByVal FlightTransferDate As System.Nullable(Of Date), ByVal FlightTransferNo As String) As Integer
            ' A new request object is built on every call. Each parameter must be copied onto it
            ' by name, or the caller's value for that member is not sent.
            Dim inValue As WindowsApplication1.DrareNexLiveServer.JobSyncUpdateByConsolidatorAgentRequest = New WindowsApplication1.DrareNexLiveServer.JobSyncUpdateByConsolidatorAgentRequest
            ' If JobIDConsolidation is Nothing, the request carries no job identifier at all, and
            ' nothing here checks for that before sending.
            inValue.JobIDConsolidation = JobIDConsolidation
            inValue.MoverIDTransit = MoverIDTransit
            inValue.MoverIDDestination = MoverIDDestination
            ' The ShippingLine block travels only with this call and the two full calls.
            inValue.ShippingLineID = ShippingLineID
            inValue.ShippingLine = ShippingLine
            inValue.ShippingLineContact = ShippingLineContact
            inValue.ShippingLineAddress1 = ShippingLineAddress1
            inValue.ShippingLineAddress2 = ShippingLineAddress2
            inValue.ShippingLineAddress3 = ShippingLineAddress3
            inValue.ShippingLineAddress4 = ShippingLineAddress4
            inValue.ShippingLinePostcode = ShippingLinePostcode
            inValue.ShippingLineCountryID = ShippingLineCountryID
            inValue.ShippingLineLocationID = ShippingLineLocationID
            inValue.ShippingLineTelephone = ShippingLineTelephone
            inValue.ShippingLineFax = ShippingLineFax
            inValue.ShippingLineEmail = ShippingLineEmail
            ' The ShippingAgentDest block keeps the mixed naming noted in the full insert, so each
            ' member here is matched by its exact name.
            inValue.ShippingAgentDestID = ShippingAgentDestID
            inValue.ShippingAgentDest = ShippingAgentDest
            inValue.ShippingContactDest = ShippingContactDest
            inValue.ShippingDestAddress1 = ShippingDestAddress1
            inValue.ShippingDestAddress2 = ShippingDestAddress2
            inValue.ShippingDestAddress3 = ShippingDestAddress3
            inValue.ShippingDestAddress4 = ShippingDestAddress4
            inValue.ShippingDestPostcode = ShippingDestPostcode
            inValue.ShippingDestCountryID = ShippingDestCountryID
            inValue.ShippingDestLocationID = ShippingDestLocationID
            inValue.ShippingTelephoneDest = ShippingTelephoneDest
            inValue.ShippingFaxDest = ShippingFaxDest
            inValue.ShippingEmailDest = ShippingEmailDest
            ' The vessel, booking and bill of lading Strings are copied untouched, like the port
            ' codes and names below.
            inValue.VesselNo = VesselNo
            inValue.Vessel = Vessel
            inValue.VesselVoyageNo = VesselVoyageNo
            inValue.BookingRef = BookingRef
            inValue.ACNID = ACNID
            inValue.BillOfLading = BillOfLading
            ' LoadingDate and the two estimated dates are Nullable. As in the full calls, their
            ' order is not checked.
            inValue.LoadingDate = LoadingDate
            inValue.PortDepartureCode = PortDepartureCode
            inValue.PortDeparture = PortDeparture
            inValue.PortArrivalCode = PortArrivalCode
            inValue.PortArrival = PortArrival
            inValue.PortDischargeCode = PortDischargeCode
            inValue.PortDischarge = PortDischarge
            inValue.EstDateDepart = EstDateDepart
            inValue.EstDateArrival = EstDateArrival
            ' The container members and GroupageNo travel only with this call among the agent
            ' calls.
            inValue.ShippingContainerNo = ShippingContainerNo
            inValue.ShippingContainerTime = ShippingContainerTime
            inValue.ContainerSealNo = ContainerSealNo
            inValue.ContainerISOType = ContainerISOType
            inValue.ContainerMode = ContainerMode
            inValue.GroupageNo = GroupageNo
            ' All five bill numbers belong to this call. None of the other agent calls can set
            ' them.
            inValue.HouseBillNo = HouseBillNo
            inValue.MasterHouseBillNo = MasterHouseBillNo
            inValue.OceanBillNo = OceanBillNo
            inValue.MAWBNo = MAWBNo
            inValue.HAWBNo = HAWBNo
            ' The airwaybill flags and notes, IATARate, the NES certificate and the flight
            ' transfer fields belong to this call alone among the agent calls.
            inValue.AirwaybillPrepaidWT = AirwaybillPrepaidWT
            inValue.AirwaybillPrepaidOther = AirwaybillPrepaidOther
            inValue.AirwaybillNotes1 = AirwaybillNotes1
            inValue.AirwaybillNotes2 = AirwaybillNotes2
            inValue.IATARate = IATARate
            inValue.NESCertificateNumber = NESCertificateNumber
            inValue.FlightTransferDate = FlightTransferDate
            ' This is the last member copied. Every member before it is matched to its parameter
            ' by name.
            inValue.FlightTransferNo = FlightTransferNo
            ' The cast to Service1Soap sends the request through the request overload above, so
            ' both forms of this call reach the channel the same way.
            Dim retVal As WindowsApplication1.DrareNexLiveServer.JobSyncUpdateByConsolidatorAgentResponse = CType(Me,WindowsApplication1.DrareNexLiveServer.Service1Soap).JobSyncUpdateByConsolidatorAgent(inValue)
            ' Only the result member reaches the caller, and the response object is dropped.
            Return retVal.JobSyncUpdateByConsolidatorAgentResult
        End Function
        
        ''' <summary>
        ''' Takes the wire request object directly and is hidden from IntelliSense when advanced
        ''' members are hidden. The flattened overload below builds this request and calls it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function JobSyncUpdateByDestinationAgent(ByVal request As WindowsApplication1.DrareNexLiveServer.JobSyncUpdateByDestinationAgentRequest) As WindowsApplication1.DrareNexLiveServer.JobSyncUpdateByDestinationAgentResponse Implements WindowsApplication1.DrareNexLiveServer.Service1Soap.JobSyncUpdateByDestinationAgent
            ' The request reaches the channel unchanged and the whole response is returned. The
            ' flattened overload below reads only its result.
            Return MyBase.Channel.JobSyncUpdateByDestinationAgent(request)
        End Function
        
        ''' <summary>
        ''' Destination agent's partial update. The only identifier it carries is JobIDDestination,
        ''' with the duty, clearance, arrival, delivery and store-movement fields that follow. Any
        ''' other job field is outside its reach.
        ''' </summary>
        Public Function JobSyncUpdateByDestinationAgent(ByVal JobIDDestination As System.Nullable(Of Integer), ByVal Duty As System.Nullable(Of Decimal), ByVal ClearedDate As System.Nullable(Of Date), ByVal ClearedReferenceNo As String, ByVal DeliveryToStoreDate As System.Nullable(Of Date), ByVal DeliveryToClientDate As System.Nullable(Of Date), ByVal QuarantineClearedDate As System.Nullable(Of Date), ByVal CustomsRegNo As String, ByVal ActualArrivalDate As System.Nullable(Of Date), ByVal ContainerClearedToWarehouseDate As System.Nullable(Of Date), ByVal DeliveryDateOffered As System.Nullable(Of Date), ByVal DeliveryDateAgreed As System.Nullable(Of Date), ByVal ShipmentMovedToStore As System.Nullable(Of Boolean), ByVal ShipmentMovedToStoreDate As System.Nullable(Of Date), ByVal CustomsExceptions As String) As Integer
            ' A new request object is built on every call. Each parameter must be copied onto it
            ' by name, or the caller's value for that member is not sent.
            Dim inValue As WindowsApplication1.DrareNexLiveServer.JobSyncUpdateByDestinationAgentRequest = New WindowsApplication1.DrareNexLiveServer.JobSyncUpdateByDestinationAgentRequest
            ' JobIDDestination is the only identifier, so passing Nothing here sends a request
            ' that names no job. The fourteen other members still go out.
            inValue.JobIDDestination = JobIDDestination
            ' Duty is Nullable Decimal, so an amount keeps its exact digits, and Nothing sends no
            ' amount rather than 0.
            inValue.Duty = Duty
            ' ClearedDate and ClearedReferenceNo are independent, so a reference can be sent
            ' without a date or a date without a reference.
            inValue.ClearedDate = ClearedDate
            inValue.ClearedReferenceNo = ClearedReferenceNo
            ' No order is checked between DeliveryToStoreDate and DeliveryToClientDate. A client
            ' delivery dated before the store delivery is sent as given.
            inValue.DeliveryToStoreDate = DeliveryToStoreDate
            inValue.DeliveryToClientDate = DeliveryToClientDate
            inValue.QuarantineClearedDate = QuarantineClearedDate
            inValue.CustomsRegNo = CustomsRegNo
            inValue.ActualArrivalDate = ActualArrivalDate
            inValue.ContainerClearedToWarehouseDate = ContainerClearedToWarehouseDate
            ' The offered and agreed delivery dates are separate members. Sending an agreed date
            ' neither fills nor changes the offered one.
            inValue.DeliveryDateOffered = DeliveryDateOffered
            inValue.DeliveryDateAgreed = DeliveryDateAgreed
            ' The store-movement flag and its date are sent independently, so True with a Nothing
            ' date goes through unchanged.
            inValue.ShipmentMovedToStore = ShipmentMovedToStore
            inValue.ShipmentMovedToStoreDate = ShipmentMovedToStoreDate
            ' CustomsExceptions is a free String copied as given.
            inValue.CustomsExceptions = CustomsExceptions
            ' The cast to Service1Soap sends the request through the request overload above, so
            ' both forms of this call reach the channel the same way.
            Dim retVal As WindowsApplication1.DrareNexLiveServer.JobSyncUpdateByDestinationAgentResponse = CType(Me,WindowsApplication1.DrareNexLiveServer.Service1Soap).JobSyncUpdateByDestinationAgent(inValue)
            ' Only the result member reaches the caller, as with the other flattened sync calls.
            Return retVal.JobSyncUpdateByDestinationAgentResult
        End Function
    End Class
End Namespace
