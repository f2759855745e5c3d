''' <summary>
''' Plain holder for one job's data. It has no constructor of its own, so a new instance starts with
''' JobID at 0, every string at Nothing and every Nullable field with no value. No setter checks,
''' trims, converts or cross-checks anything, so every rule about which values belong together has
''' to be kept by the code that fills and reads this record.
''' </summary>
Public Class JobSync

    ''' <summary>
    ''' Fields declared with Dim at class level are Private, so the properties below are the only
    ''' way in or out. JobID is the one plain Integer. Every other number, date and flag is
    ''' Nullable, so "not supplied" stays distinct from 0, a default date or False.
    ''' </summary>
    Dim _JobID As Integer
    ''' <summary>
    ''' Four legs (origin, consolidation, transit, destination) each hold a mover ID and a job ID as
    ''' separate nullable values. Nothing ties the two halves of a pair together, so a job ID can be
    ''' present without its mover ID, and the reverse.
    ''' </summary>
    Dim _MoverIDOrigin As Nullable(Of Integer)
    ''' <summary>
    ''' JobIDOrigin belongs to the origin leg only. Nothing in the class compares it with JobID, so
    ''' a record can give its own JobID here or any other number.
    ''' </summary>
    Dim _JobIDOrigin As Nullable(Of Integer)
    ''' <summary>
    ''' Nothing in the class records which of the four legs apply to a job. An unused leg has both
    ''' of its values at Nothing, and a leg that is needed but not yet filled in looks exactly the
    ''' same.
    ''' </summary>
    Dim _MoverIDConsolidation As Nullable(Of Integer)
    Dim _JobIDConsolidation As Nullable(Of Integer)
    Dim _MoverIDTransit As Nullable(Of Integer)
    Dim _JobIDTransit As Nullable(Of Integer)
    Dim _MoverIDDestination As Nullable(Of Integer)
    Dim _JobIDDestination As Nullable(Of Integer)
    ''' <summary>
    ''' JobTypeID is a bare nullable integer. No enumeration or lookup in this class limits it, so
    ''' any Integer from -2147483648 to 2147483647 is stored as given.
    ''' </summary>
    Dim _JobTypeID As Nullable(Of Integer)
    ''' <summary>
    ''' JobRefID is text, unlike the integer IDs around it, so leading zeros and letters survive
    ''' exactly as given.
    ''' </summary>
    Dim _JobRefID As String
    ''' <summary>
    ''' ClientID sits beside the name, address and passport text, but nothing links them. Setting a
    ''' different ClientID leaves Firstname, Surname and the ClientPassport fields holding whatever
    ''' they held before.
    ''' </summary>
    Dim _ClientID As Nullable(Of Integer)
    ''' <summary>
    ''' DateTime values are stored with whatever Kind the caller passed; nothing here converts
    ''' between local time and UTC. This holds for every date field in the class.
    ''' </summary>
    Dim _EntryDate As Nullable(Of DateTime)
    ''' <summary>
    ''' Free-text fields such as this have no length limit and no line-break handling here, so
    ''' multi-line text and very long strings are kept unchanged.
    ''' </summary>
    Dim _SpecialInstructions As String
    ''' <summary>
    ''' Equipment is one string, not a list. Several items have to share it in whatever format the
    ''' caller writes.
    ''' </summary>
    Dim _Equipment As String
    ''' <summary>
    ''' JobCube is kept as text, apart from the Single volume fields further down. Nothing here
    ''' parses it or keeps it in step with them.
    ''' </summary>
    Dim _JobCube As String
    ''' <summary>
    ''' The block from _CompanyName to _Parking is one contact record: plain strings plus one
    ''' nullable country ID. A company name and a person's name can both be filled at once, and
    ''' nothing marks which one applies.
    ''' </summary>
    Dim _CompanyName As String
    Dim _Title As String
    Dim _Firstname As String
    Dim _Surname As String
    Dim _Position As String
    ''' <summary>
    ''' The address is four numbered strings with no structure. A short address leaves the later
    ''' lines at Nothing, and a blank line in the middle is kept as given.
    ''' </summary>
    Dim _Address1 As String
    Dim _Address2 As String
    Dim _Address3 As String
    Dim _Address4 As String
    ''' <summary>
    ''' Postcode is text, so leading zeros and letters are kept and no format is checked for any
    ''' country.
    ''' </summary>
    Dim _Postcode As String
    ''' <summary>
    ''' CountryID is an integer and Zone is text. Neither is checked against the other or against
    ''' Postcode.
    ''' </summary>
    Dim _CountryID As Nullable(Of Integer)
    Dim _Zone As String
    ''' <summary>
    ''' Telephone, Mobile and Fax are plain strings. Digits, spaces and plus signs stay exactly as
    ''' typed, and no field is required when another is present.
    ''' </summary>
    Dim _Telephone As String
    Dim _Mobile As String
    Dim _Fax As String
    ''' <summary>
    ''' Email is not checked for an at sign or any other shape. Both an empty string and Nothing are
    ''' accepted.
    ''' </summary>
    Dim _Email As String
    ''' <summary>
    ''' DirectionNotes, BuildingType, Access and Parking are free text. BuildingType is not limited
    ''' to a set of values in this class.
    ''' </summary>
    Dim _DirectionNotes As String
    Dim _BuildingType As String
    Dim _Access As String
    Dim _Parking As String
    ''' <summary>
    ''' The D-prefixed block mirrors the fields from _CompanyName to _Parking one for one, with the
    ''' same types. Adding a field to one block and not the other leaves the two contact records
    ''' with different shapes.
    ''' </summary>
    Dim _DCompanyName As String
    Dim _DTitle As String
    Dim _DFirstname As String
    Dim _DSurname As String
    Dim _DPosition As String
    Dim _DAddress1 As String
    Dim _DAddress2 As String
    Dim _DAddress3 As String
    Dim _DAddress4 As String
    Dim _DPostcode As String
    ''' <summary>
    ''' DCountryID is separate from CountryID. Copying one contact block into the other means moving
    ''' every pair field by field, including this integer.
    ''' </summary>
    Dim _DCountryID As Nullable(Of Integer)
    Dim _DZone As String
    Dim _DTelephone As String
    Dim _DMobile As String
    Dim _DFax As String
    Dim _DEmail As String
    Dim _DDirectionNotes As String
    Dim _DBuildingType As String
    Dim _DAccess As String
    Dim _DParking As String
    ''' <summary>
    ''' Terms is one free-text value for the whole job, not one per contact block or per shipping
    ''' party.
    ''' </summary>
    Dim _Terms As String
    ''' <summary>
    ''' Each of the four shipping parties (agent, line, _ShippingCon, destination agent) keeps an
    ''' integer ID next to copied name, contact and address text. The text is not looked up from the
    ''' ID, so changing only an ID leaves the previous party's details in place.
    ''' </summary>
    Dim _ShippingAgentID As Nullable(Of Integer)
    Dim _ShippingAgent As String
    ''' <summary>
    ''' ShippingContact is the agent block's contact string. The line, _ShippingCon and destination
    ''' blocks each have their own contact field, so the four contacts can all differ.
    ''' </summary>
    Dim _ShippingContact As String
    Dim _ShippingAddress1 As String
    Dim _ShippingAddress2 As String
    Dim _ShippingAddress3 As String
    Dim _ShippingAddress4 As String
    Dim _ShippingPostcode As String
    ''' <summary>
    ''' Each party's country ID is its own field. Nothing ties it to that party's postcode or
    ''' location ID.
    ''' </summary>
    Dim _ShippingCountryID As Nullable(Of Integer)
    ''' <summary>
    ''' The location IDs are strings, while the party and country IDs are integers. They cannot be
    ''' handled with the same conversion.
    ''' </summary>
    Dim _ShippingLocationID As String
    Dim _ShippingTelephone As String
    Dim _ShippingFax As String
    Dim _ShippingEmail As String
    ''' <summary>
    ''' The line block repeats the agent block's layout field for field, with Line placed after
    ''' Shipping in each name.
    ''' </summary>
    Dim _ShippingLineID As Nullable(Of Integer)
    ''' <summary>
    ''' The line's name field is ShippingLine itself, with no suffix, in the same way as
    ''' ShippingAgent and ShippingCon.
    ''' </summary>
    Dim _ShippingLine As String
    Dim _ShippingLineContact As String
    Dim _ShippingLineAddress1 As String
    Dim _ShippingLineAddress2 As String
    Dim _ShippingLineAddress3 As String
    Dim _ShippingLineAddress4 As String
    Dim _ShippingLinePostcode As String
    Dim _ShippingLineCountryID As Nullable(Of Integer)
    Dim _ShippingLineLocationID As String
    Dim _ShippingLineTelephone As String
    Dim _ShippingLineFax As String
    Dim _ShippingLineEmail As String
    ''' <summary>
    ''' The _ShippingCon block repeats the same layout once more, with Con placed after Shipping in
    ''' each name.
    ''' </summary>
    Dim _ShippingConID As Nullable(Of Integer)
    Dim _ShippingCon As String
    Dim _ShippingConContact As String
    Dim _ShippingConAddress1 As String
    Dim _ShippingConAddress2 As String
    Dim _ShippingConAddress3 As String
    Dim _ShippingConAddress4 As String
    Dim _ShippingConPostcode As String
    Dim _ShippingConCountryID As Nullable(Of Integer)
    Dim _ShippingConLocationID As String
    Dim _ShippingConTelephone As String
    Dim _ShippingConFax As String
    Dim _ShippingConEmail As String
    ''' <summary>
    ''' The destination agent's fields follow two naming patterns. Some put Dest after Shipping
    ''' (_ShippingDestAddress1, _ShippingDestCountryID); others put it at the end
    ''' (_ShippingContactDest, _ShippingTelephoneDest). A search on one pattern misses the rest of
    ''' the block.
    ''' </summary>
    Dim _ShippingAgentDestID As Nullable(Of Integer)
    Dim _ShippingAgentDest As String
    Dim _ShippingContactDest As String
    Dim _ShippingDestAddress1 As String
    Dim _ShippingDestAddress2 As String
    Dim _ShippingDestAddress3 As String
    Dim _ShippingDestAddress4 As String
    Dim _ShippingDestPostcode As String
    Dim _ShippingDestCountryID As Nullable(Of Integer)
    Dim _ShippingDestLocationID As String
    Dim _ShippingTelephoneDest As String
    Dim _ShippingFaxDest As String
    Dim _ShippingEmailDest As String
    ''' <summary>
    ''' ShippingType is text, not an enumeration. Its spelling and case are whatever the caller
    ''' wrote, and any comparison against it depends on that exact spelling.
    ''' </summary>
    Dim _ShippingType As String
    ''' <summary>
    ''' VesselNo, Vessel and VesselVoyageNo are three separate strings. None of them is derived from
    ''' the others.
    ''' </summary>
    Dim _VesselNo As String
    Dim _Vessel As String
    Dim _VesselVoyageNo As String
    ''' <summary>
    ''' BookingRef, ACNID and BillOfLading are references kept as text, so leading zeros and letters
    ''' survive. None of them is checked against the others.
    ''' </summary>
    Dim _BookingRef As String
    Dim _ACNID As String
    Dim _BillOfLading As String
    ''' <summary>
    ''' LoadingDate is not compared with EstDateDepart or with any other date in the class.
    ''' </summary>
    Dim _LoadingDate As Nullable(Of DateTime)
    ''' <summary>
    ''' Each port is stored as a code and a name side by side. Neither is derived from the other, so
    ''' updating one leaves the other unchanged.
    ''' </summary>
    Dim _PortDepartureCode As String
    Dim _PortDeparture As String
    Dim _PortArrivalCode As String
    Dim _PortArrival As String
    Dim _PortDischargeCode As String
    Dim _PortDischarge As String
    ''' <summary>
    ''' The estimated departure and arrival dates are independent. No check keeps arrival on or
    ''' after departure.
    ''' </summary>
    Dim _EstDateDepart As Nullable(Of DateTime)
    Dim _EstDateArrival As Nullable(Of DateTime)
    ''' <summary>
    ''' Every volume and weight is stored twice, in two units, as separate fields. Setting
    ''' NetVolumeM to 10 leaves NetVolumeFt at whatever it held before, so any conversion must be
    ''' done by the caller and written to both halves. Single keeps only about seven significant
    ''' digits, so figures beyond that come back rounded.
    ''' </summary>
    Dim _NetVolumeFt As Nullable(Of Single)
    Dim _NetVolumeM As Nullable(Of Single)
    ''' <summary>
    ''' Net, gross and chargeable volumes have no ordering check. A gross volume smaller than the
    ''' net volume is accepted.
    ''' </summary>
    Dim _GrossVolumeFt As Nullable(Of Single)
    Dim _GrossVolumeM As Nullable(Of Single)
    Dim _ChargeableVolumeFt As Nullable(Of Single)
    Dim _ChargeableVolumeM As Nullable(Of Single)
    ''' <summary>
    ''' The weight fields without a suffix sit beside the LBS fields; this class does not state
    ''' their unit. Nothing here makes net plus tare equal gross, or derives chargeable weight from
    ''' gross and volumetric weight. All of these are stored exactly as given.
    ''' </summary>
    Dim _NetWeight As Nullable(Of Single)
    Dim _NetWeightLBS As Nullable(Of Single)
    Dim _TareWeight As Nullable(Of Single)
    Dim _TareWeightLBS As Nullable(Of Single)
    Dim _GrossWeight As Nullable(Of Single)
    Dim _GrossWeightLBS As Nullable(Of Single)
    Dim _VolumetricWeight As Nullable(Of Single)
    Dim _VolumetricWeightLBS As Nullable(Of Single)
    Dim _ChargeableWeight As Nullable(Of Single)
    Dim _ChargeableWeightLBS As Nullable(Of Single)
    ''' <summary>
    ''' The container number, seal number, ContainerISOType and ContainerMode are all strings with
    ''' no format check.
    ''' </summary>
    Dim _ShippingContainerNo As String
    ''' <summary>
    ''' This field is named Time rather than Date, but it has the same DateTime type as the date
    ''' fields. So each date field here also carries a time of day, and this time field also carries
    ''' a date.
    ''' </summary>
    Dim _ShippingContainerTime As Nullable(Of DateTime)
    Dim _ContainerSealNo As String
    Dim _ContainerISOType As String
    Dim _ContainerMode As String
    ''' <summary>
    ''' GroupageNo is text. This class does not link it to any other job record.
    ''' </summary>
    Dim _GroupageNo As String
    ''' <summary>
    ''' The three agent dates are independent. Any, all or none of them can be set, in any order,
    ''' and none is checked against another.
    ''' </summary>
    Dim _AgentFaxedDate As Nullable(Of DateTime)
    Dim _AgentInstructedDate As Nullable(Of DateTime)
    Dim _AgentCourieredDate As Nullable(Of DateTime)
    ''' <summary>
    ''' The counts are Short, so they hold at most 32767. Under Visual Basic's default overflow
    ''' checking, narrowing a larger Integer into them raises OverflowException.
    ''' </summary>
    Dim _NumberPieces As Nullable(Of Short)
    Dim _NumberCases As Nullable(Of Short)
    ''' <summary>
    ''' PackUnits is text beside the two Short counts. Nothing here ties the unit to either count.
    ''' </summary>
    Dim _PackUnits As String
    ''' <summary>
    ''' The bill numbers from _HouseBillNo to _HAWBNo are five independent strings. Setting one
    ''' never fills or clears another.
    ''' </summary>
    Dim _HouseBillNo As String
    Dim _MasterHouseBillNo As String
    Dim _OceanBillNo As String
    Dim _MAWBNo As String
    Dim _HAWBNo As String
    ''' <summary>
    ''' C3FormSent holds a date, not a Boolean. A value being present records when the form was
    ''' sent, not merely whether it was.
    ''' </summary>
    Dim _C3FormSent As Nullable(Of DateTime)
    ''' <summary>
    ''' Duty and InsuredValue are Double, not Decimal, so these amounts are binary floating point
    ''' and can carry small rounding errors. For example, 0.1 + 0.2 is not exactly 0.3.
    ''' </summary>
    Dim _Duty As Nullable(Of Double)
    ''' <summary>
    ''' ClearedDate and ClearedReferenceNo are set separately. A reference can exist without a date,
    ''' and a date without a reference.
    ''' </summary>
    Dim _ClearedDate As Nullable(Of DateTime)
    Dim _ClearedReferenceNo As String
    ''' <summary>
    ''' DutyInvoiceTo is text, not one of the party IDs. It is not tied to any shipping party or
    ''' contact block above.
    ''' </summary>
    Dim _DutyInvoiceTo As String
    ''' <summary>
    ''' InsuredValue is separate from Duty. Neither is computed from the other or from any weight or
    ''' volume.
    ''' </summary>
    Dim _InsuredValue As Nullable(Of Double)
    ''' <summary>
    ''' DeliveryToStoreDate and OriginDeliveryToStoreDate further down are separate fields. Setting
    ''' one leaves the other unchanged.
    ''' </summary>
    Dim _DeliveryToStoreDate As Nullable(Of DateTime)
    ''' <summary>
    ''' No check keeps DeliveryToClientDate after DeliveryToStoreDate or after ActualArrivalDate.
    ''' </summary>
    Dim _DeliveryToClientDate As Nullable(Of DateTime)
    ''' <summary>
    ''' Each quarantine flag is three-state: Nothing means not recorded, which callers should keep
    ''' apart from False. Reading .Value on a flag with no value throws InvalidOperationException.
    ''' </summary>
    Dim _QuarantineFumigation As Nullable(Of Boolean)
    Dim _QuarantinePerishable As Nullable(Of Boolean)
    Dim _QuarantineFlammable As Nullable(Of Boolean)
    Dim _QuarantinePersonalEffects As Nullable(Of Boolean)
    Dim _QuarantineHazardous As Nullable(Of Boolean)
    Dim _QuarantineTimber As Nullable(Of Boolean)
    ''' <summary>
    ''' QuarantineClearedDate is separate from the six flags above. It can be set while every flag
    ''' is Nothing.
    ''' </summary>
    Dim _QuarantineClearedDate As Nullable(Of DateTime)
    ''' <summary>
    ''' These airwaybill flags are three-state in the same way as the quarantine flags above.
    ''' </summary>
    Dim _AirwaybillPrepaidWT As Nullable(Of Boolean)
    Dim _AirwaybillPrepaidOther As Nullable(Of Boolean)
    ''' <summary>
    ''' CustomsRegNo sits among the airwaybill fields but is a plain string with no link to them.
    ''' </summary>
    Dim _CustomsRegNo As String
    ''' <summary>
    ''' The airwaybill notes are two fixed strings, not a list. Text too long for one of them is not
    ''' split between the two here.
    ''' </summary>
    Dim _AirwaybillNotes1 As String
    Dim _AirwaybillNotes2 As String
    Dim _IATARate As String
    ''' <summary>
    ''' Passport details are stored as given. The birth, issue and expiry dates are not checked
    ''' against each other or against today.
    ''' </summary>
    Dim _ClientPassportNumber As String
    Dim _ClientPassportCode As String
    Dim _ClientPassportAuthority As String
    Dim _ClientPassportNationality As String
    Dim _ClientPassportFirstnames As String
    Dim _ClientPassportSurname As String
    Dim _ClientPassportDateOfBirth As Nullable(Of DateTime)
    Dim _ClientPassportPlaceOfBirth As String
    Dim _ClientPassportIssueDate As Nullable(Of DateTime)
    Dim _ClientPassportExpiryDate As Nullable(Of DateTime)
    ''' <summary>
    ''' ActualArrivalDate is separate from EstDateArrival. Recording the actual date leaves the
    ''' estimate as it was, so the two can be read side by side.
    ''' </summary>
    Dim _ActualArrivalDate As Nullable(Of DateTime)
    Dim _ContainerClearedToWarehouseDate As Nullable(Of DateTime)
    ''' <summary>
    ''' The offered and agreed delivery dates are separate. An agreed date can be set with no
    ''' offered date, and the two need not match.
    ''' </summary>
    Dim _DeliveryDateOffered As Nullable(Of DateTime)
    Dim _DeliveryDateAgreed As Nullable(Of DateTime)
    ''' <summary>
    ''' Each flag and its date are separate fields and are not kept in step. CustomsFormReceived can
    ''' be True with no date, or a date can be set while the flag is False or Nothing.
    ''' </summary>
    Dim _CustomsFormReceived As Nullable(Of Boolean)
    Dim _CustomsFormReceivedDate As Nullable(Of DateTime)
    ''' <summary>
    ''' ShipmentMovedToStore and its date follow the same rule: setting one never sets or clears the
    ''' other.
    ''' </summary>
    Dim _ShipmentMovedToStore As Nullable(Of Boolean)
    Dim _ShipmentMovedToStoreDate As Nullable(Of DateTime)
    ''' <summary>
    ''' NESCertificateNumber is text and has no date field beside it.
    ''' </summary>
    Dim _NESCertificateNumber As String
    ''' <summary>
    ''' FlightTransferDate and FlightTransferNo are independent, like the other date and reference
    ''' pairs in the class.
    ''' </summary>
    Dim _FlightTransferDate As Nullable(Of DateTime)
    Dim _FlightTransferNo As String
    ''' <summary>
    ''' CustomsExceptions is one free-text field. It is separate from CustomsFormReceived and from
    ''' its date.
    ''' </summary>
    Dim _CustomsExceptions As String
    Dim _OriginDeliveryToStoreDate As Nullable(Of DateTime)
    ''' <summary>
    ''' No rule keeps OriginDeliveryToStoreDate on or before OriginCutOffDate. Both are stored as
    ''' given.
    ''' </summary>
    Dim _OriginCutOffDate As Nullable(Of DateTime)
    ''' <summary>
    ''' Each field declared above has exactly one Public Property below, with the same name minus
    ''' the underscore, the same type and the same order. Because the fields are Private, a field
    ''' added without its property cannot be reached from outside.
    ''' </summary>
    Dim _ArrivalAtTerminalDate As Nullable(Of DateTime)

    ''' <summary>
    ''' JobID is the only non-nullable property. An instance that was never assigned one reports 0,
    ''' which cannot be told apart from a real 0.
    ''' </summary>
    Public Property JobID() As Integer
        Get
            ' JobSync overrides neither Equals nor GetHashCode. Two instances with the same JobID
            ' and identical values are still different objects to Equals, to a Dictionary key and
            ' to a List's Contains, so matching records means comparing JobID or the fields
            ' explicitly.
            Return _JobID
        End Get
        Set(ByVal value As Integer)
            ' Any Integer is accepted, including 0 and negative numbers. Nothing here rejects a
            ' value or checks it against the leg job IDs.
            _JobID = value
        End Set
    End Property

    ''' <summary>
    ''' The Nullable properties return the stored Nullable as it is, so an unset leg shows HasValue
    ''' False rather than 0. Reading .Value on it throws InvalidOperationException.
    ''' </summary>
    Public Property MoverIDOrigin() As Nullable(Of Integer)
        Get
            ' In Visual Basic a comparison with an unset value gives Nothing, and an If treats
            ' Nothing as False. With MoverIDOrigin unset, both MoverIDOrigin = 5 and MoverIDOrigin
            ' <> 5 fail, so neither test catches the empty case.
            Return _MoverIDOrigin
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' A plain Integer passed here widens to a Nullable with HasValue True. Passing Nothing
            ' clears the leg, and since the field is Private, this setter is the only way to clear
            ' it from outside.
            _MoverIDOrigin = value
        End Set
    End Property

    Public Property JobIDOrigin() As Nullable(Of Integer)
        Get
            ' GetValueOrDefault() on this result yields 0 when the value is unset. That merges "no
            ' origin job" with a real job ID of 0.
            Return _JobIDOrigin
        End Get
        Set(ByVal value As Nullable(Of Integer))
            _JobIDOrigin = value
        End Set
    End Property

    Public Property MoverIDConsolidation() As Nullable(Of Integer)
        Get
            Return _MoverIDConsolidation
        End Get
        Set(ByVal value As Nullable(Of Integer))
            _MoverIDConsolidation = value
        End Set
    End Property

    Public Property JobIDConsolidation() As Nullable(Of Integer)
        Get
            Return _JobIDConsolidation
        End Get
        Set(ByVal value As Nullable(Of Integer))
            _JobIDConsolidation = value
        End Set
    End Property

    Public Property MoverIDTransit() As Nullable(Of Integer)
        Get
            Return _MoverIDTransit
        End Get
        Set(ByVal value As Nullable(Of Integer))
            _MoverIDTransit = value
        End Set
    End Property

    Public Property JobIDTransit() As Nullable(Of Integer)
        Get
            ' Code that walks the legs in order has to test HasValue on each one. The getters
            ' never skip or fill an unused leg.
            Return _JobIDTransit
        End Get
        Set(ByVal value As Nullable(Of Integer))
            _JobIDTransit = value
        End Set
    End Property

    Public Property MoverIDDestination() As Nullable(Of Integer)
        Get
            Return _MoverIDDestination
        End Get
        Set(ByVal value As Nullable(Of Integer))
            _MoverIDDestination = value
        End Set
    End Property

    Public Property JobIDDestination() As Nullable(Of Integer)
        Get
            Return _JobIDDestination
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' The destination job ID is not compared with JobID or with the other legs. The same
            ' number may appear in several legs.
            _JobIDDestination = value
        End Set
    End Property

    Public Property JobTypeID() As Nullable(Of Integer)
        Get
            ' Code that branches on this value has to handle HasValue False first.
            ' GetValueOrDefault() would turn an unset type into 0, which then passes as a real
            ' type.
            Return _JobTypeID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            _JobTypeID = value
        End Set
    End Property

    ''' <summary>
    ''' The class has no copy method. Assigning one JobSync variable to another shares the same
    ''' instance, so a change made through either variable shows in both.
    ''' </summary>
    Public Property JobRefID() As String
        Get
            Return _JobRefID
        End Get
        Set(ByVal value As String)
            ' Getting and setting pass the same string reference through. Because .NET strings are
            ' immutable, the stored text can only change when this setter is called again.
            _JobRefID = value
        End Set
    End Property

    Public Property ClientID() As Nullable(Of Integer)
        Get
            Return _ClientID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            _ClientID = value
        End Set
    End Property

    Public Property EntryDate() As Nullable(Of DateTime)
        Get
            ' The getter returns the stored Nullable(Of DateTime) unchanged, with the same Kind.
            ' An unset value reads as HasValue False, while GetValueOrDefault() gives
            ' DateTime.MinValue, which then looks like a real date.
            Return _EntryDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ' EntryDate is not filled in automatically. A new instance has no entry date until a
            ' caller sets one, and no later change to other fields updates it.
            _EntryDate = value
        End Set
    End Property

    Public Property SpecialInstructions() As String
        Get
            Return _SpecialInstructions
        End Get
        Set(ByVal value As String)
            ' Nothing, "" and whitespace-only text are stored as three distinct values. In Visual
            ' Basic, Nothing and "" compare equal with the = operator, but calling .Length on
            ' Nothing throws NullReferenceException.
            _SpecialInstructions = value
        End Set
    End Property

    Public Property Equipment() As String
        Get
            Return _Equipment
        End Get
        Set(ByVal value As String)
            _Equipment = value
        End Set
    End Property

    Public Property JobCube() As String
        Get
            Return _JobCube
        End Get
        Set(ByVal value As String)
            ' A value such as "12.5" stays text here. Reading it as a number needs a parse by the
            ' caller, and that parse fails for text that is not a number.
            _JobCube = value
        End Set
    End Property

    Public Property CompanyName() As String
        Get
            Return _CompanyName
        End Get
        Set(ByVal value As String)
            _CompanyName = value
        End Set
    End Property

    Public Property Title() As String
        Get
            Return _Title
        End Get
        Set(ByVal value As String)
            _Title = value
        End Set
    End Property

    Public Property Firstname() As String
        Get
            Return _Firstname
        End Get
        Set(ByVal value As String)
            ' Names are not trimmed. A name typed with a leading space and the same name typed
            ' without one are different values to any caller comparing them.
            _Firstname = value
        End Set
    End Property

    Public Property Surname() As String
        Get
            Return _Surname
        End Get
        Set(ByVal value As String)
            _Surname = value
        End Set
    End Property

    Public Property Position() As String
        Get
            Return _Position
        End Get
        Set(ByVal value As String)
            _Position = value
        End Set
    End Property

    Public Property Address1() As String
        Get
            Return _Address1
        End Get
        Set(ByVal value As String)
            _Address1 = value
        End Set
    End Property

    Public Property Address2() As String
        Get
            Return _Address2
        End Get
        Set(ByVal value As String)
            _Address2 = value
        End Set
    End Property

    Public Property Address3() As String
        Get
            Return _Address3
        End Get
        Set(ByVal value As String)
            _Address3 = value
        End Set
    End Property

    Public Property Address4() As String
        Get
            Return _Address4
        End Get
        Set(ByVal value As String)
            _Address4 = value
        End Set
    End Property

    Public Property Postcode() As String
        Get
            Return _Postcode
        End Get
        Set(ByVal value As String)
            ' Case and spacing are kept as given. A code written in lower case and the same code
            ' in upper case are stored as two different strings.
            _Postcode = value
        End Set
    End Property

    Public Property CountryID() As Nullable(Of Integer)
        Get
            Return _CountryID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' Nothing here checks that the integer names a known country. 0, negative numbers and
            ' unused numbers are all accepted.
            _CountryID = value
        End Set
    End Property

    Public Property Zone() As String
        Get
            Return _Zone
        End Get
        Set(ByVal value As String)
            _Zone = value
        End Set
    End Property

    Public Property Telephone() As String
        Get
            Return _Telephone
        End Get
        Set(ByVal value As String)
            ' A number typed with spaces and the same number typed without them are stored as
            ' different strings. Nothing normalises the digits.
            _Telephone = value
        End Set
    End Property

    Public Property Mobile() As String
        Get
            Return _Mobile
        End Get
        Set(ByVal value As String)
            _Mobile = value
        End Set
    End Property

    Public Property Fax() As String
        Get
            Return _Fax
        End Get
        Set(ByVal value As String)
            _Fax = value
        End Set
    End Property

    Public Property Email() As String
        Get
            Return _Email
        End Get
        Set(ByVal value As String)
            _Email = value
        End Set
    End Property

    Public Property DirectionNotes() As String
        Get
            Return _DirectionNotes
        End Get
        Set(ByVal value As String)
            _DirectionNotes = value
        End Set
    End Property

    Public Property BuildingType() As String
        Get
            Return _BuildingType
        End Get
        Set(ByVal value As String)
            _BuildingType = value
        End Set
    End Property

    Public Property Access() As String
        Get
            Return _Access
        End Get
        Set(ByVal value As String)
            _Access = value
        End Set
    End Property

    Public Property Parking() As String
        Get
            Return _Parking
        End Get
        Set(ByVal value As String)
            _Parking = value
        End Set
    End Property

    ''' <summary>
    ''' Each D property reads and writes only its own D field. Setting CompanyName leaves
    ''' DCompanyName unchanged, and the reverse is also true.
    ''' </summary>
    Public Property DCompanyName() As String
        Get
            Return _DCompanyName
        End Get
        Set(ByVal value As String)
            _DCompanyName = value
        End Set
    End Property

    Public Property DTitle() As String
        Get
            Return _DTitle
        End Get
        Set(ByVal value As String)
            _DTitle = value
        End Set
    End Property

    Public Property DFirstname() As String
        Get
            Return _DFirstname
        End Get
        Set(ByVal value As String)
            _DFirstname = value
        End Set
    End Property

    Public Property DSurname() As String
        Get
            Return _DSurname
        End Get
        Set(ByVal value As String)
            _DSurname = value
        End Set
    End Property

    Public Property DPosition() As String
        Get
            Return _DPosition
        End Get
        Set(ByVal value As String)
            _DPosition = value
        End Set
    End Property

    Public Property DAddress1() As String
        Get
            Return _DAddress1
        End Get
        Set(ByVal value As String)
            _DAddress1 = value
        End Set
    End Property

    Public Property DAddress2() As String
        Get
            Return _DAddress2
        End Get
        Set(ByVal value As String)
            _DAddress2 = value
        End Set
    End Property

    Public Property DAddress3() As String
        Get
            Return _DAddress3
        End Get
        Set(ByVal value As String)
            _DAddress3 = value
        End Set
    End Property

    Public Property DAddress4() As String
        Get
            Return _DAddress4
        End Get
        Set(ByVal value As String)
            _DAddress4 = value
        End Set
    End Property

    Public Property DPostcode() As String
        Get
            Return _DPostcode
        End Get
        Set(ByVal value As String)
            _DPostcode = value
        End Set
    End Property

    Public Property DCountryID() As Nullable(Of Integer)
        Get
            Return _DCountryID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            _DCountryID = value
        End Set
    End Property

    Public Property DZone() As String
        Get
            Return _DZone
        End Get
        Set(ByVal value As String)
            _DZone = value
        End Set
    End Property

    Public Property DTelephone() As String
        Get
            Return _DTelephone
        End Get
        Set(ByVal value As String)
            _DTelephone = value
        End Set
    End Property

    Public Property DMobile() As String
        Get
            Return _DMobile
        End Get
        Set(ByVal value As String)
            _DMobile = value
        End Set
    End Property

    Public Property DFax() As String
        Get
            Return _DFax
        End Get
        Set(ByVal value As String)
            _DFax = value
        End Set
    End Property

    Public Property DEmail() As String
        Get
            Return _DEmail
        End Get
        Set(ByVal value As String)
            _DEmail = value
        End Set
    End Property

    Public Property DDirectionNotes() As String
        Get
            Return _DDirectionNotes
        End Get
        Set(ByVal value As String)
            _DDirectionNotes = value
        End Set
    End Property

    Public Property DBuildingType() As String
        Get
            Return _DBuildingType
        End Get
        Set(ByVal value As String)
            _DBuildingType = value
        End Set
    End Property

    Public Property DAccess() As String
        Get
            Return _DAccess
        End Get
        Set(ByVal value As String)
            _DAccess = value
        End Set
    End Property

    Public Property DParking() As String
        Get
            Return _DParking
        End Get
        Set(ByVal value As String)
            _DParking = value
        End Set
    End Property

    Public Property Terms() As String
        Get
            Return _Terms
        End Get
        Set(ByVal value As String)
            _Terms = value
        End Set
    End Property

    Public Property ShippingAgentID() As Nullable(Of Integer)
        Get
            Return _ShippingAgentID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' Nothing checks that this ID differs from ShippingLineID, ShippingConID or
            ' ShippingAgentDestID, so the same party may fill several roles.
            _ShippingAgentID = value
        End Set
    End Property

    Public Property ShippingAgent() As String
        Get
            Return _ShippingAgent
        End Get
        Set(ByVal value As String)
            _ShippingAgent = value
        End Set
    End Property

    Public Property ShippingContact() As String
        Get
            Return _ShippingContact
        End Get
        Set(ByVal value As String)
            _ShippingContact = value
        End Set
    End Property

    Public Property ShippingAddress1() As String
        Get
            Return _ShippingAddress1
        End Get
        Set(ByVal value As String)
            _ShippingAddress1 = value
        End Set
    End Property

    Public Property ShippingAddress2() As String
        Get
            Return _ShippingAddress2
        End Get
        Set(ByVal value As String)
            _ShippingAddress2 = value
        End Set
    End Property

    Public Property ShippingAddress3() As String
        Get
            Return _ShippingAddress3
        End Get
        Set(ByVal value As String)
            _ShippingAddress3 = value
        End Set
    End Property

    Public Property ShippingAddress4() As String
        Get
            Return _ShippingAddress4
        End Get
        Set(ByVal value As String)
            _ShippingAddress4 = value
        End Set
    End Property

    Public Property ShippingPostcode() As String
        Get
            Return _ShippingPostcode
        End Get
        Set(ByVal value As String)
            _ShippingPostcode = value
        End Set
    End Property

    Public Property ShippingCountryID() As Nullable(Of Integer)
        Get
            Return _ShippingCountryID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            _ShippingCountryID = value
        End Set
    End Property

    ''' <summary>
    ''' Because this ID is a String, "0042" and "42" are different values here, although a numeric
    ''' comparison would treat them as equal.
    ''' </summary>
    Public Property ShippingLocationID() As String
        Get
            Return _ShippingLocationID
        End Get
        Set(ByVal value As String)
            _ShippingLocationID = value
        End Set
    End Property

    Public Property ShippingTelephone() As String
        Get
            Return _ShippingTelephone
        End Get
        Set(ByVal value As String)
            _ShippingTelephone = value
        End Set
    End Property

    Public Property ShippingFax() As String
        Get
            Return _ShippingFax
        End Get
        Set(ByVal value As String)
            _ShippingFax = value
        End Set
    End Property

    Public Property ShippingEmail() As String
        Get
            Return _ShippingEmail
        End Get
        Set(ByVal value As String)
            _ShippingEmail = value
        End Set
    End Property

    Public Property ShippingLineID() As Nullable(Of Integer)
        Get
            Return _ShippingLineID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            _ShippingLineID = value
        End Set
    End Property

    Public Property ShippingLine() As String
        Get
            Return _ShippingLine
        End Get
        Set(ByVal value As String)
            _ShippingLine = value
        End Set
    End Property

    Public Property ShippingLineContact() As String
        Get
            Return _ShippingLineContact
        End Get
        Set(ByVal value As String)
            _ShippingLineContact = value
        End Set
    End Property

    Public Property ShippingLineAddress1() As String
        Get
            Return _ShippingLineAddress1
        End Get
        Set(ByVal value As String)
            _ShippingLineAddress1 = value
        End Set
    End Property

    Public Property ShippingLineAddress2() As String
        Get
            Return _ShippingLineAddress2
        End Get
        Set(ByVal value As String)
            _ShippingLineAddress2 = value
        End Set
    End Property

    Public Property ShippingLineAddress3() As String
        Get
            Return _ShippingLineAddress3
        End Get
        Set(ByVal value As String)
            _ShippingLineAddress3 = value
        End Set
    End Property

    Public Property ShippingLineAddress4() As String
        Get
            Return _ShippingLineAddress4
        End Get
        Set(ByVal value As String)
            _ShippingLineAddress4 = value
        End Set
    End Property

    Public Property ShippingLinePostcode() As String
        Get
            Return _ShippingLinePostcode
        End Get
        Set(ByVal value As String)
            _ShippingLinePostcode = value
        End Set
    End Property

    Public Property ShippingLineCountryID() As Nullable(Of Integer)
        Get
            Return _ShippingLineCountryID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            _ShippingLineCountryID = value
        End Set
    End Property

    Public Property ShippingLineLocationID() As String
        Get
            Return _ShippingLineLocationID
        End Get
        Set(ByVal value As String)
            ' Like ShippingLocationID, this value is compared as text, so case and padding count.
            ' "ab1" and "AB1" differ under Option Compare Binary, the Visual Basic default.
            _ShippingLineLocationID = value
        End Set
    End Property

    Public Property ShippingLineTelephone() As String
        Get
            Return _ShippingLineTelephone
        End Get
        Set(ByVal value As String)
            _ShippingLineTelephone = value
        End Set
    End Property

    Public Property ShippingLineFax() As String
        Get
            Return _ShippingLineFax
        End Get
        Set(ByVal value As String)
            _ShippingLineFax = value
        End Set
    End Property

    Public Property ShippingLineEmail() As String
        Get
            Return _ShippingLineEmail
        End Get
        Set(ByVal value As String)
            _ShippingLineEmail = value
        End Set
    End Property

    Public Property ShippingConID() As Nullable(Of Integer)
        Get
            Return _ShippingConID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            _ShippingConID = value
        End Set
    End Property

    Public Property ShippingCon() As String
        Get
            Return _ShippingCon
        End Get
        Set(ByVal value As String)
            _ShippingCon = value
        End Set
    End Property

    Public Property ShippingConContact() As String
        Get
            Return _ShippingConContact
        End Get
        Set(ByVal value As String)
            _ShippingConContact = value
        End Set
    End Property

    Public Property ShippingConAddress1() As String
        Get
            Return _ShippingConAddress1
        End Get
        Set(ByVal value As String)
            _ShippingConAddress1 = value
        End Set
    End Property

    Public Property ShippingConAddress2() As String
        Get
            Return _ShippingConAddress2
        End Get
        Set(ByVal value As String)
            _ShippingConAddress2 = value
        End Set
    End Property

    Public Property ShippingConAddress3() As String
        Get
            Return _ShippingConAddress3
        End Get
        Set(ByVal value As String)
            _ShippingConAddress3 = value
        End Set
    End Property

    Public Property ShippingConAddress4() As String
        Get
            Return _ShippingConAddress4
        End Get
        Set(ByVal value As String)
            _ShippingConAddress4 = value
        End Set
    End Property

    Public Property ShippingConPostcode() As String
        Get
            Return _ShippingConPostcode
        End Get
        Set(ByVal value As String)
            _ShippingConPostcode = value
        End Set
    End Property

    Public Property ShippingConCountryID() As Nullable(Of Integer)
        Get
            Return _ShippingConCountryID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            _ShippingConCountryID = value
        End Set
    End Property

    Public Property ShippingConLocationID() As String
        Get
            Return _ShippingConLocationID
        End Get
        Set(ByVal value As String)
            _ShippingConLocationID = value
        End Set
    End Property

    Public Property ShippingConTelephone() As String
        Get
            Return _ShippingConTelephone
        End Get
        Set(ByVal value As String)
            _ShippingConTelephone = value
        End Set
    End Property

    Public Property ShippingConFax() As String
        Get
            Return _ShippingConFax
        End Get
        Set(ByVal value As String)
            _ShippingConFax = value
        End Set
    End Property

    Public Property ShippingConEmail() As String
        Get
            Return _ShippingConEmail
        End Get
        Set(ByVal value As String)
            _ShippingConEmail = value
        End Set
    End Property

    Public Property ShippingAgentDestID() As Nullable(Of Integer)
        Get
            Return _ShippingAgentDestID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            _ShippingAgentDestID = value
        End Set
    End Property

    Public Property ShippingAgentDest() As String
        Get
            Return _ShippingAgentDest
        End Get
        Set(ByVal value As String)
            _ShippingAgentDest = value
        End Set
    End Property

    Public Property ShippingContactDest() As String
        Get
            Return _ShippingContactDest
        End Get
        Set(ByVal value As String)
            _ShippingContactDest = value
        End Set
    End Property

    Public Property ShippingDestAddress1() As String
        Get
            Return _ShippingDestAddress1
        End Get
        Set(ByVal value As String)
            _ShippingDestAddress1 = value
        End Set
    End Property

    Public Property ShippingDestAddress2() As String
        Get
            Return _ShippingDestAddress2
        End Get
        Set(ByVal value As String)
            _ShippingDestAddress2 = value
        End Set
    End Property

    Public Property ShippingDestAddress3() As String
        Get
            Return _ShippingDestAddress3
        End Get
        Set(ByVal value As String)
            _ShippingDestAddress3 = value
        End Set
    End Property

    Public Property ShippingDestAddress4() As String
        Get
            Return _ShippingDestAddress4
        End Get
        Set(ByVal value As String)
            _ShippingDestAddress4 = value
        End Set
    End Property

    Public Property ShippingDestPostcode() As String
        Get
            Return _ShippingDestPostcode
        End Get
        Set(ByVal value As String)
            _ShippingDestPostcode = value
        End Set
    End Property

    Public Property ShippingDestCountryID() As Nullable(Of Integer)
        Get
            Return _ShippingDestCountryID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            _ShippingDestCountryID = value
        End Set
    End Property

    Public Property ShippingDestLocationID() As String
        Get
            Return _ShippingDestLocationID
        End Get
        Set(ByVal value As String)
            _ShippingDestLocationID = value
        End Set
    End Property

    Public Property ShippingTelephoneDest() As String
        Get
            Return _ShippingTelephoneDest
        End Get
        Set(ByVal value As String)
            _ShippingTelephoneDest = value
        End Set
    End Property

    Public Property ShippingFaxDest() As String
        Get
            Return _ShippingFaxDest
        End Get
        Set(ByVal value As String)
            _ShippingFaxDest = value
        End Set
    End Property

    Public Property ShippingEmailDest() As String
        Get
            Return _ShippingEmailDest
        End Get
        Set(ByVal value As String)
            _ShippingEmailDest = value
        End Set
    End Property

    Public Property ShippingType() As String
        Get
            Return _ShippingType
        End Get
        Set(ByVal value As String)
            _ShippingType = value
        End Set
    End Property

    Public Property VesselNo() As String
        Get
            Return _VesselNo
        End Get
        Set(ByVal value As String)
            _VesselNo = value
        End Set
    End Property

    Public Property Vessel() As String
        Get
            Return _Vessel
        End Get
        Set(ByVal value As String)
            _Vessel = value
        End Set
    End Property

    Public Property VesselVoyageNo() As String
        Get
            Return _VesselVoyageNo
        End Get
        Set(ByVal value As String)
            _VesselVoyageNo = value
        End Set
    End Property

    Public Property BookingRef() As String
        Get
            Return _BookingRef
        End Get
        Set(ByVal value As String)
            _BookingRef = value
        End Set
    End Property

    Public Property ACNID() As String
        Get
            Return _ACNID
        End Get
        Set(ByVal value As String)
            _ACNID = value
        End Set
    End Property

    Public Property BillOfLading() As String
        Get
            Return _BillOfLading
        End Get
        Set(ByVal value As String)
            _BillOfLading = value
        End Set
    End Property

    Public Property LoadingDate() As Nullable(Of DateTime)
        Get
            Return _LoadingDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            _LoadingDate = value
        End Set
    End Property

    Public Property PortDepartureCode() As String
        Get
            Return _PortDepartureCode
        End Get
        Set(ByVal value As String)
            ' Codes are not upper-cased or trimmed. A code given in lower case stays lower case,
            ' and a later = test against the upper-case code fails under the default binary
            ' comparison.
            _PortDepartureCode = value
        End Set
    End Property

    Public Property PortDeparture() As String
        Get
            Return _PortDeparture
        End Get
        Set(ByVal value As String)
            _PortDeparture = value
        End Set
    End Property

    Public Property PortArrivalCode() As String
        Get
            Return _PortArrivalCode
        End Get
        Set(ByVal value As String)
            _PortArrivalCode = value
        End Set
    End Property

    Public Property PortArrival() As String
        Get
            Return _PortArrival
        End Get
        Set(ByVal value As String)
            _PortArrival = value
        End Set
    End Property

    Public Property PortDischargeCode() As String
        Get
            Return _PortDischargeCode
        End Get
        Set(ByVal value As String)
            _PortDischargeCode = value
        End Set
    End Property

    Public Property PortDischarge() As String
        Get
            Return _PortDischarge
        End Get
        Set(ByVal value As String)
            _PortDischarge = value
        End Set
    End Property

    Public Property EstDateDepart() As Nullable(Of DateTime)
        Get
            Return _EstDateDepart
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            _EstDateDepart = value
        End Set
    End Property

    Public Property EstDateArrival() As Nullable(Of DateTime)
        Get
            Return _EstDateArrival
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            _EstDateArrival = value
        End Set
    End Property

    ''' <summary>
    ''' This setter does not touch NetVolumeM, and the metre setters do not touch the Ft fields.
    ''' </summary>
    Public Property NetVolumeFt() As Nullable(Of Single)
        Get
            ' A Single widens to Double in any arithmetic with a Double. 0.1 stored here and read
            ' back as Double comes out as about 0.100000001490116, not 0.1.
            Return _NetVolumeFt
        End Get
        Set(ByVal value As Nullable(Of Single))
            _NetVolumeFt = value
        End Set
    End Property

    Public Property NetVolumeM() As Nullable(Of Single)
        Get
            Return _NetVolumeM
        End Get
        Set(ByVal value As Nullable(Of Single))
            ' Single holds whole numbers exactly only up to 16777216. Storing 16777217 here reads
            ' back as 16777216.
            _NetVolumeM = value
        End Set
    End Property

    Public Property GrossVolumeFt() As Nullable(Of Single)
        Get
            Return _GrossVolumeFt
        End Get
        Set(ByVal value As Nullable(Of Single))
            _GrossVolumeFt = value
        End Set
    End Property

    Public Property GrossVolumeM() As Nullable(Of Single)
        Get
            Return _GrossVolumeM
        End Get
        Set(ByVal value As Nullable(Of Single))
            _GrossVolumeM = value
        End Set
    End Property

    Public Property ChargeableVolumeFt() As Nullable(Of Single)
        Get
            Return _ChargeableVolumeFt
        End Get
        Set(ByVal value As Nullable(Of Single))
            _ChargeableVolumeFt = value
        End Set
    End Property

    Public Property ChargeableVolumeM() As Nullable(Of Single)
        Get
            Return _ChargeableVolumeM
        End Get
        Set(ByVal value As Nullable(Of Single))
            ' A chargeable volume set here is not checked against the net or gross metre volumes,
            ' and ChargeableVolumeFt keeps its own value.
            _ChargeableVolumeM = value
        End Set
    End Property

    ''' <summary>
    ''' Visual Basic lifts arithmetic over these Nullable values. If either side has no value, a sum
    ''' such as NetWeight + TareWeight is Nothing, not the other value on its own.
    ''' </summary>
    Public Property NetWeight() As Nullable(Of Single)
        Get
            Return _NetWeight
        End Get
        Set(ByVal value As Nullable(Of Single))
            _NetWeight = value
        End Set
    End Property

    Public Property NetWeightLBS() As Nullable(Of Single)
        Get
            Return _NetWeightLBS
        End Get
        Set(ByVal value As Nullable(Of Single))
            _NetWeightLBS = value
        End Set
    End Property

    Public Property TareWeight() As Nullable(Of Single)
        Get
            Return _TareWeight
        End Get
        Set(ByVal value As Nullable(Of Single))
            _TareWeight = value
        End Set
    End Property

    Public Property TareWeightLBS() As Nullable(Of Single)
        Get
            Return _TareWeightLBS
        End Get
        Set(ByVal value As Nullable(Of Single))
            _TareWeightLBS = value
        End Set
    End Property

    Public Property GrossWeight() As Nullable(Of Single)
        Get
            Return _GrossWeight
        End Get
        Set(ByVal value As Nullable(Of Single))
            ' An equality test against a Double literal can miss. After GrossWeight is set to 0.1,
            ' GrossWeight = 0.1 compares the widened Single value (about 0.100000001490116) with
            ' the Double 0.1, and the two differ.
            _GrossWeight = value
        End Set
    End Property

    Public Property GrossWeightLBS() As Nullable(Of Single)
        Get
            Return _GrossWeightLBS
        End Get
        Set(ByVal value As Nullable(Of Single))
            _GrossWeightLBS = value
        End Set
    End Property

    Public Property VolumetricWeight() As Nullable(Of Single)
        Get
            Return _VolumetricWeight
        End Get
        Set(ByVal value As Nullable(Of Single))
            _VolumetricWeight = value
        End Set
    End Property

    Public Property VolumetricWeightLBS() As Nullable(Of Single)
        Get
            Return _VolumetricWeightLBS
        End Get
        Set(ByVal value As Nullable(Of Single))
            _VolumetricWeightLBS = value
        End Set
    End Property

    Public Property ChargeableWeight() As Nullable(Of Single)
        Get
            Return _ChargeableWeight
        End Get
        Set(ByVal value As Nullable(Of Single))
            _ChargeableWeight = value
        End Set
    End Property

    Public Property ChargeableWeightLBS() As Nullable(Of Single)
        Get
            Return _ChargeableWeightLBS
        End Get
        Set(ByVal value As Nullable(Of Single))
            _ChargeableWeightLBS = value
        End Set
    End Property

    Public Property ShippingContainerNo() As String
        Get
            Return _ShippingContainerNo
        End Get
        Set(ByVal value As String)
            _ShippingContainerNo = value
        End Set
    End Property

    Public Property ShippingContainerTime() As Nullable(Of DateTime)
        Get
            Return _ShippingContainerTime
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ' Two values on the same day at different times of day compare unequal. A caller who
            ' wants to compare days alone has to compare the .Date parts.
            _ShippingContainerTime = value
        End Set
    End Property

    Public Property ContainerSealNo() As String
        Get
            Return _ContainerSealNo
        End Get
        Set(ByVal value As String)
            _ContainerSealNo = value
        End Set
    End Property

    Public Property ContainerISOType() As String
        Get
            Return _ContainerISOType
        End Get
        Set(ByVal value As String)
            _ContainerISOType = value
        End Set
    End Property

    Public Property ContainerMode() As String
        Get
            Return _ContainerMode
        End Get
        Set(ByVal value As String)
            _ContainerMode = value
        End Set
    End Property

    Public Property GroupageNo() As String
        Get
            Return _GroupageNo
        End Get
        Set(ByVal value As String)
            _GroupageNo = value
        End Set
    End Property

    Public Property AgentFaxedDate() As Nullable(Of DateTime)
        Get
            Return _AgentFaxedDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            _AgentFaxedDate = value
        End Set
    End Property

    Public Property AgentInstructedDate() As Nullable(Of DateTime)
        Get
            Return _AgentInstructedDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            _AgentInstructedDate = value
        End Set
    End Property

    Public Property AgentCourieredDate() As Nullable(Of DateTime)
        Get
            Return _AgentCourieredDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            _AgentCourieredDate = value
        End Set
    End Property

    Public Property NumberPieces() As Nullable(Of Short)
        Get
            Return _NumberPieces
        End Get
        Set(ByVal value As Nullable(Of Short))
            ' Negative counts down to -32768 are accepted. Nothing here requires a positive number
            ' of pieces or cases.
            _NumberPieces = value
        End Set
    End Property

    ''' <summary>
    ''' NumberCases is not compared with NumberPieces, and either one can be larger than the other.
    ''' </summary>
    Public Property NumberCases() As Nullable(Of Short)
        Get
            Return _NumberCases
        End Get
        Set(ByVal value As Nullable(Of Short))
            _NumberCases = value
        End Set
    End Property

    Public Property PackUnits() As String
        Get
            Return _PackUnits
        End Get
        Set(ByVal value As String)
            _PackUnits = value
        End Set
    End Property

    Public Property HouseBillNo() As String
        Get
            Return _HouseBillNo
        End Get
        Set(ByVal value As String)
            _HouseBillNo = value
        End Set
    End Property

    Public Property MasterHouseBillNo() As String
        Get
            Return _MasterHouseBillNo
        End Get
        Set(ByVal value As String)
            _MasterHouseBillNo = value
        End Set
    End Property

    Public Property OceanBillNo() As String
        Get
            Return _OceanBillNo
        End Get
        Set(ByVal value As String)
            _OceanBillNo = value
        End Set
    End Property

    Public Property MAWBNo() As String
        Get
            Return _MAWBNo
        End Get
        Set(ByVal value As String)
            _MAWBNo = value
        End Set
    End Property

    Public Property HAWBNo() As String
        Get
            Return _HAWBNo
        End Get
        Set(ByVal value As String)
            _HAWBNo = value
        End Set
    End Property

    Public Property C3FormSent() As Nullable(Of DateTime)
        Get
            Return _C3FormSent
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ' With no separate flag beside it, clearing this date to Nothing is the only way the
            ' class can show that the form has not been sent.
            _C3FormSent = value
        End Set
    End Property

    Public Property Duty() As Nullable(Of Double)
        Get
            Return _Duty
        End Get
        Set(ByVal value As Nullable(Of Double))
            ' Double accepts NaN and the infinities as well as negative numbers. This setter
            ' stores them like any other amount.
            _Duty = value
        End Set
    End Property

    Public Property ClearedDate() As Nullable(Of DateTime)
        Get
            Return _ClearedDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            _ClearedDate = value
        End Set
    End Property

    Public Property ClearedReferenceNo() As String
        Get
            Return _ClearedReferenceNo
        End Get
        Set(ByVal value As String)
            _ClearedReferenceNo = value
        End Set
    End Property

    Public Property DutyInvoiceTo() As String
        Get
            Return _DutyInvoiceTo
        End Get
        Set(ByVal value As String)
            _DutyInvoiceTo = value
        End Set
    End Property

    Public Property InsuredValue() As Nullable(Of Double)
        Get
            ' .NET's default Math.Round rounds halves to even, so Math.Round(2.5) is 2 and
            ' Math.Round(3.5) is 4. Callers rounding this value get that rule unless they pass
            ' MidpointRounding.AwayFromZero.
            Return _InsuredValue
        End Get
        Set(ByVal value As Nullable(Of Double))
            _InsuredValue = value
        End Set
    End Property

    Public Property DeliveryToStoreDate() As Nullable(Of DateTime)
        Get
            Return _DeliveryToStoreDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            _DeliveryToStoreDate = value
        End Set
    End Property

    Public Property DeliveryToClientDate() As Nullable(Of DateTime)
        Get
            Return _DeliveryToClientDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            _DeliveryToClientDate = value
        End Set
    End Property

    ''' <summary>
    ''' In Visual Basic, an If on a Nullable(Of Boolean) that has no value takes the Else branch,
    ''' exactly as for False. So If QuarantineFumigation Then cannot by itself tell unset from
    ''' False.
    ''' </summary>
    Public Property QuarantineFumigation() As Nullable(Of Boolean)
        Get
            Return _QuarantineFumigation
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            _QuarantineFumigation = value
        End Set
    End Property

    Public Property QuarantinePerishable() As Nullable(Of Boolean)
        Get
            Return _QuarantinePerishable
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            _QuarantinePerishable = value
        End Set
    End Property

    Public Property QuarantineFlammable() As Nullable(Of Boolean)
        Get
            Return _QuarantineFlammable
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            _QuarantineFlammable = value
        End Set
    End Property

    Public Property QuarantinePersonalEffects() As Nullable(Of Boolean)
        Get
            Return _QuarantinePersonalEffects
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            _QuarantinePersonalEffects = value
        End Set
    End Property

    Public Property QuarantineHazardous() As Nullable(Of Boolean)
        Get
            Return _QuarantineHazardous
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            _QuarantineHazardous = value
        End Set
    End Property

    Public Property QuarantineTimber() As Nullable(Of Boolean)
        Get
            Return _QuarantineTimber
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            _QuarantineTimber = value
        End Set
    End Property

    Public Property QuarantineClearedDate() As Nullable(Of DateTime)
        Get
            Return _QuarantineClearedDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            _QuarantineClearedDate = value
        End Set
    End Property

    Public Property AirwaybillPrepaidWT() As Nullable(Of Boolean)
        Get
            Return _AirwaybillPrepaidWT
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            ' The two prepaid flags are independent. Both can be True, both False, or either one
            ' Nothing.
            _AirwaybillPrepaidWT = value
        End Set
    End Property

    Public Property AirwaybillPrepaidOther() As Nullable(Of Boolean)
        Get
            Return _AirwaybillPrepaidOther
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            _AirwaybillPrepaidOther = value
        End Set
    End Property

    Public Property CustomsRegNo() As String
        Get
            Return _CustomsRegNo
        End Get
        Set(ByVal value As String)
            _CustomsRegNo = value
        End Set
    End Property

    Public Property AirwaybillNotes1() As String
        Get
            Return _AirwaybillNotes1
        End Get
        Set(ByVal value As String)
            _AirwaybillNotes1 = value
        End Set
    End Property

    Public Property AirwaybillNotes2() As String
        Get
            Return _AirwaybillNotes2
        End Get
        Set(ByVal value As String)
            _AirwaybillNotes2 = value
        End Set
    End Property

    ''' <summary>
    ''' IATARate is text, not a number, so nothing here parses it or does arithmetic with it.
    ''' </summary>
    Public Property IATARate() As String
        Get
            Return _IATARate
        End Get
        Set(ByVal value As String)
            ' Text such as "1.25" stays as given. Any parse to a number is left to callers, and
            ' the result depends on the culture used for the parse.
            _IATARate = value
        End Set
    End Property

    Public Property ClientPassportNumber() As String
        Get
            Return _ClientPassportNumber
        End Get
        Set(ByVal value As String)
            ' Passport text is stored untrimmed and in the case given. ClientPassportFirstnames
            ' and ClientPassportSurname are not compared with Firstname and Surname.
            _ClientPassportNumber = value
        End Set
    End Property

    Public Property ClientPassportCode() As String
        Get
            Return _ClientPassportCode
        End Get
        Set(ByVal value As String)
            _ClientPassportCode = value
        End Set
    End Property

    Public Property ClientPassportAuthority() As String
        Get
            Return _ClientPassportAuthority
        End Get
        Set(ByVal value As String)
            _ClientPassportAuthority = value
        End Set
    End Property

    Public Property ClientPassportNationality() As String
        Get
            Return _ClientPassportNationality
        End Get
        Set(ByVal value As String)
            _ClientPassportNationality = value
        End Set
    End Property

    Public Property ClientPassportFirstnames() As String
        Get
            Return _ClientPassportFirstnames
        End Get
        Set(ByVal value As String)
            _ClientPassportFirstnames = value
        End Set
    End Property

    Public Property ClientPassportSurname() As String
        Get
            Return _ClientPassportSurname
        End Get
        Set(ByVal value As String)
            _ClientPassportSurname = value
        End Set
    End Property

    Public Property ClientPassportDateOfBirth() As Nullable(Of DateTime)
        Get
            Return _ClientPassportDateOfBirth
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            _ClientPassportDateOfBirth = value
        End Set
    End Property

    Public Property ClientPassportPlaceOfBirth() As String
        Get
            Return _ClientPassportPlaceOfBirth
        End Get
        Set(ByVal value As String)
            _ClientPassportPlaceOfBirth = value
        End Set
    End Property

    Public Property ClientPassportIssueDate() As Nullable(Of DateTime)
        Get
            Return _ClientPassportIssueDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            _ClientPassportIssueDate = value
        End Set
    End Property

    Public Property ClientPassportExpiryDate() As Nullable(Of DateTime)
        Get
            Return _ClientPassportExpiryDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            _ClientPassportExpiryDate = value
        End Set
    End Property

    Public Property ActualArrivalDate() As Nullable(Of DateTime)
        Get
            Return _ActualArrivalDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            _ActualArrivalDate = value
        End Set
    End Property

    ''' <summary>
    ''' This date is separate from ShipmentMovedToStoreDate and DeliveryToStoreDate. Setting one of
    ''' them does not fill the others.
    ''' </summary>
    Public Property ContainerClearedToWarehouseDate() As Nullable(Of DateTime)
        Get
            Return _ContainerClearedToWarehouseDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            _ContainerClearedToWarehouseDate = value
        End Set
    End Property

    Public Property DeliveryDateOffered() As Nullable(Of DateTime)
        Get
            Return _DeliveryDateOffered
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            _DeliveryDateOffered = value
        End Set
    End Property

    Public Property DeliveryDateAgreed() As Nullable(Of DateTime)
        Get
            Return _DeliveryDateAgreed
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ' An agreed date earlier than the offered date is accepted, because the two are never
            ' compared.
            _DeliveryDateAgreed = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this flag leaves CustomsFormReceivedDate unchanged.
    ''' </summary>
    Public Property CustomsFormReceived() As Nullable(Of Boolean)
        Get
            Return _CustomsFormReceived
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            _CustomsFormReceived = value
        End Set
    End Property

    Public Property CustomsFormReceivedDate() As Nullable(Of DateTime)
        Get
            Return _CustomsFormReceivedDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            _CustomsFormReceivedDate = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this flag leaves ShipmentMovedToStoreDate unchanged.
    ''' </summary>
    Public Property ShipmentMovedToStore() As Nullable(Of Boolean)
        Get
            Return _ShipmentMovedToStore
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            _ShipmentMovedToStore = value
        End Set
    End Property

    Public Property ShipmentMovedToStoreDate() As Nullable(Of DateTime)
        Get
            Return _ShipmentMovedToStoreDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            _ShipmentMovedToStoreDate = value
        End Set
    End Property

    Public Property NESCertificateNumber() As String
        Get
            Return _NESCertificateNumber
        End Get
        Set(ByVal value As String)
            _NESCertificateNumber = value
        End Set
    End Property

    Public Property FlightTransferDate() As Nullable(Of DateTime)
        Get
            Return _FlightTransferDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            _FlightTransferDate = value
        End Set
    End Property

    Public Property FlightTransferNo() As String
        Get
            Return _FlightTransferNo
        End Get
        Set(ByVal value As String)
            _FlightTransferNo = value
        End Set
    End Property

    Public Property CustomsExceptions() As String
        Get
            Return _CustomsExceptions
        End Get
        Set(ByVal value As String)
            ' Multi-line text is stored as given. Line breaks are not normalised, so text from
            ' different sources may mix CR LF and LF.
            _CustomsExceptions = value
        End Set
    End Property

    Public Property OriginDeliveryToStoreDate() As Nullable(Of DateTime)
        Get
            Return _OriginDeliveryToStoreDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            _OriginDeliveryToStoreDate = value
        End Set
    End Property

    Public Property OriginCutOffDate() As Nullable(Of DateTime)
        Get
            Return _OriginCutOffDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            _OriginCutOffDate = value
        End Set
    End Property

    Public Property ArrivalAtTerminalDate() As Nullable(Of DateTime)
        Get
            Return _ArrivalAtTerminalDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ' Like every setter here, this one only assigns its field. No other field changes and
            ' the class raises no change notification, so any view showing this value must be
            ' refreshed by the code that set it.
            _ArrivalAtTerminalDate = value
        End Set
    End Property
End Class
