' Reads and writes jobs in the local database through one LINQ to SQL data context that every
' method shares. Jobs flagged as internet jobs are read out for upload, and new jobs are inserted
' through a stored procedure. Partner payloads arrive as JobSync objects and are applied to an
' existing local job in three separate steps, one each for the origin, consolidator and
' destination agent. Before the origin and consolidator steps write, partner mover numbers are
' turned into local agent IDs by AgentIDByShortName. The update steps use the returnID field and
' the agent ID fields as scratch state, so calls on one instance overwrite each other's values.
' Most failures come back as Nothing or 0 rather than exceptions; LocalJobByJobID lets its errors
' through, and JobInsert shows a message box.
Imports System.Data.Linq

Public Class LinqToSqlLocal

    ''' <summary>
    ''' One context is built per instance from the string DBMLConnectionString returns for
    ''' "DrareNexSQL". It is then reused by every query and procedure call, so the connection is
    ''' fixed for the life of the object.
    ''' </summary>
    Private dc As New DrareNexSQLLocalDataContext(DrareNexLiveLinker.DBMLConnectionString("DrareNexSQL"))
    ''' <summary>
    ''' Receives the output of the three update procedures and is then returned by them. It keeps
    ''' its last value between calls and is never reset. JobInsert does not touch it, because its
    ''' ByRef parameter ReturnID has the same name (VB names ignore case) and hides it.
    ''' </summary>
    Private returnID As Integer
    ''' <summary>
    ''' Local agent IDs filled by AgentIDByShortName just before an update call. A value of 0 means
    ''' no agent matched or the lookup failed, and the values stay set after the call returns.
    ''' </summary>
    Private intShippingAgentID, intShippingConID, intShippingLineID, intShippingAgentDestID As Integer

    Public Function LocalJobsToBeUploaded() As List(Of qryJobDetailsFull)

        Try
            ' Table(Of qryJobDetailsFull) is only a query source here; nothing is loaded until the
            ' query below is enumerated.
            Dim Jobs As Table(Of qryJobDetailsFull) = dc.qryJobDetailsFulls

            ' The filter is sent to the database when ToList enumerates the query, and only rows
            ' whose InternetJob equals True come back.
            Return (From jdf In Jobs Where jdf.InternetJob = True Select jdf).ToList()
        Catch ex As Exception
            ' A failure returns Nothing, whereas having no matching jobs gives an empty list, so
            ' callers must check for Nothing to tell the two apart.
            Return Nothing
        End Try

    End Function

    Public Function DrareNexCompanyIDGet() As tblCompany

        Try

            ' No ordering is applied, so with several companies the row returned is whichever one
            ' the database yields first. An empty table gives Nothing, the same as a failure, and
            ' the whole tblCompany row is returned rather than just an ID.
            Return (From c As tblCompany In dc.tblCompanies Select c).FirstOrDefault()

        Catch ex As Exception
            Return Nothing
        End Try

    End Function

#Region "JobInsert"

    ''' <summary>
    ''' Inserts a new job by passing every argument, in the same order, to usp_InserttblJob. The
    ''' call is positional, so the order must match the procedure's signature on the data context; a
    ''' new column has to be added at the same position in both places. ReturnID is handed through
    ''' to the procedure and then returned, so the caller sees it both as the result and in the
    ''' ByRef argument.
    ''' </summary>
    Public Function JobInsert( _
        ByVal JobTypeID As Integer?, ByVal JobRefID As String, ByVal ClientID As Integer?, ByVal EntryDate As DateTime?, _
        ByVal SpecialInstructions As String, ByVal Equipment As String, ByVal JobCube As String, _
        ByVal CompanyName As String, ByVal Title As String, ByVal Firstname As String, ByVal Surname As String, ByVal Position As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Address3 As String, ByVal Address4 As String, ByVal Postcode As String, ByVal CountryID As Integer?, ByVal Zone As String, ByVal Telephone As String, ByVal Mobile As String, ByVal Fax As String, ByVal Email As String, ByVal DirectionNotes As String, ByVal BuildingType As String, ByVal Access As String, ByVal Parking As String, _
        ByVal DCompanyName As String, ByVal DTitle As String, ByVal DFirstname As String, ByVal DSurname As String, ByVal DPosition As String, ByVal DAddress1 As String, ByVal DAddress2 As String, ByVal DAddress3 As String, ByVal DAddress4 As String, ByVal DPostcode As String, ByVal DCountryID As Integer?, ByVal DZone As String, ByVal DTelephone As String, ByVal DMobile As String, ByVal DFax As String, ByVal DEmail As String, ByVal DDirectionNotes As String, ByVal DBuildingType As String, ByVal DAccess As String, ByVal DParking As String, _
        ByVal Terms As String, _
        ByVal ShippingAgentID As Integer?, ByVal ShippingAgent As String, ByVal ShippingContact As String, ByVal ShippingAddress1 As String, ByVal ShippingAddress2 As String, ByVal ShippingAddress3 As String, ByVal ShippingAddress4 As String, ByVal ShippingPostcode As String, ByVal ShippingCountryID As Integer?, ByVal ShippingLocationID As String, ByVal ShippingTelephone As String, ByVal ShippingFax As String, ByVal ShippingEmail As String, _
        ByVal ShippingLineID As Integer?, ByVal ShippingLine As String, ByVal ShippingLineContact As String, ByVal ShippingLineAddress1 As String, ByVal ShippingLineAddress2 As String, ByVal ShippingLineAddress3 As String, ByVal ShippingLineAddress4 As String, ByVal ShippingLinePostcode As String, ByVal ShippingLineCountryID As Integer?, ByVal ShippingLineLocationID As String, ByVal ShippingLineTelephone As String, ByVal ShippingLineFax As String, ByVal ShippingLineEmail As String, _
        ByVal ShippingConID As Integer?, ByVal ShippingCon As String, ByVal ShippingConContact As String, ByVal ShippingConAddress1 As String, ByVal ShippingConAddress2 As String, ByVal ShippingConAddress3 As String, ByVal ShippingConAddress4 As String, ByVal ShippingConPostcode As String, ByVal ShippingConCountryID As Integer?, ByVal ShippingConLocationID As String, ByVal ShippingConTelephone As String, ByVal ShippingConFax As String, ByVal ShippingConEmail As String, _
        ByVal ShippingAgentDestID As Integer?, ByVal ShippingAgentDest As String, ByVal ShippingContactDest As String, ByVal ShippingDestAddress1 As String, ByVal ShippingDestAddress2 As String, ByVal ShippingDestAddress3 As String, ByVal ShippingDestAddress4 As String, ByVal ShippingDestPostcode As String, ByVal ShippingDestCountryID As Integer?, ByVal ShippingDestLocationID As String, ByVal ShippingTelephoneDest As String, ByVal ShippingFaxDest As String, ByVal ShippingEmailDest As String, _
        ByVal ShippingType As String, ByVal VesselNo As String, ByVal Vessel As String, ByVal VesselVoyageNo As String, ByVal BookingRef As String, ByVal ACNID As String, ByVal BillOfLading As String, ByVal LoadingDate As DateTime?, ByVal PortDepartureCode As String, ByVal PortDeparture As String, ByVal PortArrivalCode As String, ByVal PortArrival As String, ByVal PortDischargeCode As String, ByVal PortDischarge As String, ByVal EstDateDepart As DateTime?, ByVal EstDateArrival As DateTime?, _
        ByVal NetVolumeFt As Decimal?, ByVal NetVolumeM As Decimal?, ByVal GrossVolumeFt As Decimal?, ByVal GrossVolumeM As Decimal?, ByVal ChargeableVolumeFt As Decimal?, ByVal ChargeableVolumeM As Decimal?, ByVal NetWeight As Decimal?, ByVal NetWeightLBS As Decimal?, ByVal TareWeight As Decimal?, ByVal TareWeightLBS As Decimal?, ByVal GrossWeight As Decimal?, ByVal GrossWeightLBS As Decimal?, ByVal VolumetricWeight As Decimal?, ByVal VolumetricWeightLBS As Decimal?, ByVal ChargeableWeight As Decimal?, ByVal ChargeableWeightLBS As Decimal?, _
        ByVal ShippingContainerNo As String, ByVal ShippingContainerTime As DateTime?, ByVal ContainerSealNo As String, ByVal ContainerISOType As String, ByVal ContainerMode As String, ByVal GroupageNo As String, ByVal AgentFaxedDate As DateTime?, ByVal AgentInstructedDate As DateTime?, ByVal AgentCourieredDate As DateTime?, ByVal NumberPieces As Integer?, ByVal NumberCases As Integer?, ByVal PackUnits As String, ByVal HouseBillNo As String, ByVal MasterHouseBillNo As String, ByVal OceanBillNo As String, ByVal MAWBNo As String, ByVal HAWBNo As String, ByVal C3FormSent As DateTime?, ByVal Duty As Decimal?, ByVal ClearedDate As DateTime?, ByVal ClearedReferenceNo As String, ByVal DutyInvoiceTo As String, ByVal InsuredValue As Decimal?, ByVal DeliveryToStoreDate As DateTime?, ByVal DeliveryToClientDate As DateTime?, ByVal QuarantineFumigation As Boolean?, ByVal QuarantinePerishable As Boolean?, ByVal QuarantineFlammable As Boolean?, ByVal QuarantinePersonalEffects As Boolean?, ByVal QuarantineHazardous As Boolean?, ByVal QuarantineTimber As Boolean?, ByVal QuarantineClearedDate As DateTime?, ByVal AirwaybillPrepaidWT As Boolean?, ByVal AirwaybillPrepaidOther As Boolean?, ByVal CustomsRegNo As String, ByVal AirwaybillNotes1 As String, ByVal AirwaybillNotes2 As String, ByVal IATARate As String, ByVal ClientPassportNumber As String, ByVal ClientPassportCode As String, ByVal ClientPassportAuthority As String, ByVal ClientPassportNationality As String, ByVal ClientPassportFirstnames As String, ByVal ClientPassportSurname As String, ByVal ClientPassportDateOfBirth As DateTime?, ByVal ClientPassportPlaceOfBirth As String, ByVal ClientPassportIssueDate As DateTime?, ByVal ClientPassportExpiryDate As DateTime?, ByVal ActualArrivalDate As DateTime?, ByVal ContainerClearedToWarehouseDate As DateTime?, ByVal DeliveryDateOffered As DateTime?, ByVal DeliveryDateAgreed As DateTime?, ByVal CustomsFormReceived As Boolean?, ByVal CustomsFormReceivedDate As DateTime?, ByVal ShipmentMovedToStore As Boolean?, ByVal ShipmentMovedToStoreDate As DateTime?, ByVal NESCertificateNumber As String, ByVal FlightTransferDate As DateTime?, ByVal FlightTransferNo As String, ByVal CustomsExceptions As String, ByVal OriginDeliveryToStoreDate As DateTime?, ByVal OriginCutOffDate As DateTime?, ByVal ArrivalAtTerminalDate As DateTime?, _
        ByRef ReturnID As Integer) As Integer

        Try

            dc.usp_InserttblJob(JobTypeID, JobRefID, ClientID, EntryDate, _
                SpecialInstructions, Equipment, JobCube, _
                CompanyName, Title, Firstname, Surname, Position, Address1, Address2, Address3, Address4, Postcode, CountryID, Zone, Telephone, Mobile, Fax, Email, DirectionNotes, BuildingType, Access, Parking, _
                DCompanyName, DTitle, DFirstname, DSurname, DPosition, DAddress1, DAddress2, DAddress3, DAddress4, DPostcode, DCountryID, DZone, DTelephone, DMobile, DFax, DEmail, DDirectionNotes, DBuildingType, DAccess, DParking, _
                Terms, _
                ShippingAgentID, ShippingAgent, ShippingContact, ShippingAddress1, ShippingAddress2, ShippingAddress3, ShippingAddress4, ShippingPostcode, ShippingCountryID, ShippingLocationID, ShippingTelephone, ShippingFax, ShippingEmail, _
                ShippingLineID, ShippingLine, ShippingLineContact, ShippingLineAddress1, ShippingLineAddress2, ShippingLineAddress3, ShippingLineAddress4, ShippingLinePostcode, ShippingLineCountryID, ShippingLineLocationID, ShippingLineTelephone, ShippingLineFax, ShippingLineEmail, _
                ShippingConID, ShippingCon, ShippingConContact, ShippingConAddress1, ShippingConAddress2, ShippingConAddress3, ShippingConAddress4, ShippingConPostcode, ShippingConCountryID, ShippingConLocationID, ShippingConTelephone, ShippingConFax, ShippingConEmail, _
                ShippingAgentDestID, ShippingAgentDest, ShippingContactDest, ShippingDestAddress1, ShippingDestAddress2, ShippingDestAddress3, ShippingDestAddress4, ShippingDestPostcode, ShippingDestCountryID, ShippingDestLocationID, ShippingTelephoneDest, ShippingFaxDest, ShippingEmailDest, _
                ShippingType, VesselNo, Vessel, VesselVoyageNo, BookingRef, ACNID, BillOfLading, LoadingDate, PortDepartureCode, PortDeparture, PortArrivalCode, PortArrival, PortDischargeCode, PortDischarge, EstDateDepart, EstDateArrival, _
                NetVolumeFt, NetVolumeM, GrossVolumeFt, GrossVolumeM, ChargeableVolumeFt, ChargeableVolumeM, NetWeight, NetWeightLBS, TareWeight, TareWeightLBS, GrossWeight, GrossWeightLBS, VolumetricWeight, VolumetricWeightLBS, ChargeableWeight, ChargeableWeightLBS, _
                ShippingContainerNo, ShippingContainerTime, ContainerSealNo, ContainerISOType, ContainerMode, GroupageNo, AgentFaxedDate, AgentInstructedDate, AgentCourieredDate, NumberPieces, NumberCases, PackUnits, HouseBillNo, MasterHouseBillNo, OceanBillNo, MAWBNo, HAWBNo, C3FormSent, Duty, ClearedDate, ClearedReferenceNo, DutyInvoiceTo, InsuredValue, DeliveryToStoreDate, DeliveryToClientDate, QuarantineFumigation, QuarantinePerishable, QuarantineFlammable, QuarantinePersonalEffects, QuarantineHazardous, QuarantineTimber, QuarantineClearedDate, AirwaybillPrepaidWT, AirwaybillPrepaidOther, CustomsRegNo, AirwaybillNotes1, AirwaybillNotes2, IATARate, ClientPassportNumber, ClientPassportCode, ClientPassportAuthority, ClientPassportNationality, ClientPassportFirstnames, ClientPassportSurname, ClientPassportDateOfBirth, ClientPassportPlaceOfBirth, ClientPassportIssueDate, ClientPassportExpiryDate, _
                ActualArrivalDate, ContainerClearedToWarehouseDate, DeliveryDateOffered, DeliveryDateAgreed, CustomsFormReceived, CustomsFormReceivedDate, ShipmentMovedToStore, ShipmentMovedToStoreDate, NESCertificateNumber, FlightTransferDate, FlightTransferNo, CustomsExceptions, OriginDeliveryToStoreDate, OriginCutOffDate, ArrivalAtTerminalDate, _
                ReturnID)

            ' Returns whatever ReturnID holds once the procedure call has finished.
            Return ReturnID

        Catch ex As Exception
            ' On failure the message is shown in a box and control falls off the end of the
            ' function. The function therefore returns 0, the default Integer, and the ByRef
            ' argument is left as the call left it.
            MsgBox(ex.Message)
        End Try

    End Function

#End Region

    Public Function LocalJobByJobID(ByVal JobID As Integer) As qryJobDetailsFull
        ' SingleOrDefault gives Nothing when no job has this ID and throws when more than one row
        ' matches. There is no Try here, so that exception and any database error reach the
        ' caller.
        Return (From j In dc.qryJobDetailsFulls Where j.JobID = JobID Select j).SingleOrDefault()

    End Function

#Region "InsertOriginAgentPayloadIntoLocalJob"

    ''' <summary>
    ''' Applies the origin agent's part of a partner job to local job intLocalJobID. That part
    ''' covers addresses, origin and consolidation agent details, volumes, weights, quarantine
    ''' flags, passport data and origin dates. The method returns returnID as it stands after the
    ''' call, or 0 on any exception.
    ''' </summary>
    Public Function LocalJobUpdateByOriginAgent(ByVal intLocalJobID As Integer, ByVal objJobSync As JobSync) As Integer

        Try

            ' Partner mover numbers are swapped for local agent IDs before the call. For example,
            ' MoverIDOrigin 1234 is matched against tblAgent.ShortName "1234", and if that agent's
            ' AgentID is 17, then 17 goes into the ShippingAgentID slot. An unmatched mover puts 0
            ' there instead of raising an error.
            intShippingAgentID = AgentIDByShortName(objJobSync.MoverIDOrigin)
            intShippingConID = AgentIDByShortName(objJobSync.MoverIDConsolidation)

            ' Only the two resolved IDs replace partner values; every other argument comes
            ' straight from objJobSync, in the positional order the procedure expects.
            dc.usp_UpdatetblJobByOriginAgent( _
                intLocalJobID, objJobSync.JobTypeID, objJobSync.JobRefID, objJobSync.ClientID, objJobSync.EntryDate, _
                objJobSync.SpecialInstructions, objJobSync.Equipment, objJobSync.JobCube, _
                objJobSync.CompanyName, objJobSync.Title, objJobSync.Firstname, objJobSync.Surname, objJobSync.Position, objJobSync.Address1, objJobSync.Address2, objJobSync.Address3, objJobSync.Address4, objJobSync.Postcode, objJobSync.CountryID, objJobSync.Zone, objJobSync.Telephone, objJobSync.Mobile, objJobSync.Fax, objJobSync.Email, objJobSync.DirectionNotes, objJobSync.BuildingType, objJobSync.Access, objJobSync.Parking, _
                objJobSync.DCompanyName, objJobSync.DTitle, objJobSync.DFirstname, objJobSync.DSurname, objJobSync.DPosition, objJobSync.DAddress1, objJobSync.DAddress2, objJobSync.DAddress3, objJobSync.DAddress4, objJobSync.DPostcode, objJobSync.DCountryID, objJobSync.DZone, objJobSync.DTelephone, objJobSync.DMobile, objJobSync.DFax, objJobSync.DEmail, objJobSync.DDirectionNotes, objJobSync.DBuildingType, objJobSync.DAccess, objJobSync.DParking, _
                objJobSync.Terms, _
                intShippingAgentID, objJobSync.ShippingAgent, objJobSync.ShippingContact, objJobSync.ShippingAddress1, objJobSync.ShippingAddress2, objJobSync.ShippingAddress3, objJobSync.ShippingAddress4, objJobSync.ShippingPostcode, objJobSync.ShippingCountryID, objJobSync.ShippingLocationID, objJobSync.ShippingTelephone, objJobSync.ShippingFax, objJobSync.ShippingEmail, _
                intShippingConID, objJobSync.ShippingCon, objJobSync.ShippingConContact, objJobSync.ShippingConAddress1, objJobSync.ShippingConAddress2, objJobSync.ShippingConAddress3, objJobSync.ShippingConAddress4, objJobSync.ShippingConPostcode, objJobSync.ShippingConCountryID, objJobSync.ShippingConLocationID, objJobSync.ShippingConTelephone, objJobSync.ShippingConFax, objJobSync.ShippingConEmail, _
                objJobSync.ShippingType, objJobSync.NetVolumeFt, objJobSync.NetVolumeM, objJobSync.GrossVolumeFt, objJobSync.GrossVolumeM, objJobSync.ChargeableVolumeFt, objJobSync.ChargeableVolumeM, objJobSync.NetWeight, objJobSync.NetWeightLBS, objJobSync.TareWeight, objJobSync.TareWeightLBS, objJobSync.GrossWeight, objJobSync.GrossWeightLBS, objJobSync.VolumetricWeight, objJobSync.VolumetricWeightLBS, objJobSync.ChargeableWeight, objJobSync.ChargeableWeightLBS, _
                objJobSync.AgentFaxedDate, objJobSync.AgentInstructedDate, objJobSync.AgentCourieredDate, objJobSync.NumberPieces, objJobSync.NumberCases, objJobSync.PackUnits, objJobSync.C3FormSent, objJobSync.DutyInvoiceTo, objJobSync.InsuredValue, objJobSync.QuarantineFumigation, objJobSync.QuarantinePerishable, objJobSync.QuarantineFlammable, objJobSync.QuarantinePersonalEffects, objJobSync.QuarantineHazardous, objJobSync.QuarantineTimber, objJobSync.ClientPassportNumber, objJobSync.ClientPassportCode, objJobSync.ClientPassportAuthority, objJobSync.ClientPassportNationality, objJobSync.ClientPassportFirstnames, objJobSync.ClientPassportSurname, objJobSync.ClientPassportDateOfBirth, objJobSync.ClientPassportPlaceOfBirth, objJobSync.ClientPassportIssueDate, objJobSync.ClientPassportExpiryDate, _
                objJobSync.CustomsFormReceived, objJobSync.CustomsFormReceivedDate, _
                objJobSync.OriginDeliveryToStoreDate, objJobSync.OriginCutOffDate, objJobSync.ArrivalAtTerminalDate, _
                returnID)

            Return returnID

        Catch ex As Exception
            ' Any exception, whether from an agent lookup or from the procedure, is swallowed and
            ' reported only as 0.
            Return 0
        End Try

    End Function


    ''' <summary>
    ''' Maps a partner mover number, which a job may lack, to the local AgentID. It returns 0 both
    ''' when no agent matches and when the query throws, so 0 cannot be read as a real agent.
    ''' </summary>
    Public Function AgentIDByShortName(ByVal intMoverID As Integer?) As Integer

        Try

            Dim agt As tblAgent

            ' The nullable mover number is turned into text and compared with ShortName, so the
            ' match is on the string form: 42 matches "42" but not "042". If several agents match,
            ' FirstOrDefault takes whichever the database returns first, since no ordering is
            ' applied.
            agt = (From a As tblAgent In dc.tblAgents Where a.ShortName = intMoverID.ToString Select a).FirstOrDefault()

            If Not IsNothing(agt) Then

                Return agt.AgentID

            Else
                Return 0

            End If

        Catch ex As Exception
            Return 0
        End Try

    End Function


#End Region

#Region "InsertConsolidatorAgentPayloadIntoLocalJob"

    ''' <summary>
    ''' Applies the consolidator's part of a partner job to local job intLocalJobID. That part
    ''' covers shipping line and destination agent details, vessel and port data, container and bill
    ''' numbers, and air waybill and flight transfer details. The method returns returnID as it
    ''' stands after the call, or 0 on any exception.
    ''' </summary>
    Public Function LocalJobUpdateByConsolidatorAgent(ByVal intLocalJobID As Integer, ByVal objJobSync As JobSync) As Integer

        Try

            ' MoverIDTransit fills the shipping line slot and MoverIDDestination fills the
            ' destination agent slot. Each is mapped to a local AgentID, or to 0, just as in the
            ' origin step.
            intShippingLineID = AgentIDByShortName(objJobSync.MoverIDTransit)
            intShippingAgentDestID = AgentIDByShortName(objJobSync.MoverIDDestination)

            ' The call is positional, so the arguments must stay in the order of
            ' usp_UpdatetblJobByConsolidatorAgent on the data context.
            dc.usp_UpdatetblJobByConsolidatorAgent( _
                intLocalJobID, intShippingLineID, objJobSync.ShippingLine, objJobSync.ShippingLineContact, objJobSync.ShippingLineAddress1, objJobSync.ShippingLineAddress2, objJobSync.ShippingLineAddress3, objJobSync.ShippingLineAddress4, objJobSync.ShippingLinePostcode, objJobSync.ShippingLineCountryID, objJobSync.ShippingLineLocationID, objJobSync.ShippingLineTelephone, objJobSync.ShippingLineFax, objJobSync.ShippingLineEmail, _
                intShippingAgentDestID, objJobSync.ShippingAgentDest, objJobSync.ShippingContactDest, objJobSync.ShippingDestAddress1, objJobSync.ShippingDestAddress2, objJobSync.ShippingDestAddress3, objJobSync.ShippingDestAddress4, objJobSync.ShippingDestPostcode, objJobSync.ShippingDestCountryID, objJobSync.ShippingDestLocationID, objJobSync.ShippingTelephoneDest, objJobSync.ShippingFaxDest, objJobSync.ShippingEmailDest, _
                objJobSync.VesselNo, objJobSync.Vessel, objJobSync.VesselVoyageNo, objJobSync.BookingRef, objJobSync.ACNID, objJobSync.BillOfLading, objJobSync.LoadingDate, objJobSync.PortDepartureCode, objJobSync.PortDeparture, objJobSync.PortArrivalCode, objJobSync.PortArrival, objJobSync.PortDischargeCode, objJobSync.PortDischarge, objJobSync.EstDateDepart, objJobSync.EstDateArrival, _
                objJobSync.ShippingContainerNo, objJobSync.ShippingContainerTime, objJobSync.ContainerSealNo, objJobSync.ContainerISOType, objJobSync.ContainerMode, objJobSync.GroupageNo, objJobSync.HouseBillNo, objJobSync.MasterHouseBillNo, objJobSync.OceanBillNo, objJobSync.MAWBNo, objJobSync.HAWBNo, _
                objJobSync.AirwaybillPrepaidWT, objJobSync.AirwaybillPrepaidOther, objJobSync.AirwaybillNotes1, objJobSync.AirwaybillNotes2, objJobSync.IATARate, objJobSync.NESCertificateNumber, objJobSync.FlightTransferDate, objJobSync.FlightTransferNo, _
                returnID)

            Return returnID

        Catch ex As Exception
            ' Failures of either lookup or of the procedure all collapse into this single 0.
            Return 0
        End Try

    End Function

#End Region

#Region "InsertDestinationAgentPayloadIntoLocalJob"

    ''' <summary>
    ''' Applies the destination agent's part of a partner job to local job intLocalJobID: duty,
    ''' customs and quarantine clearance, arrival, store and delivery dates. Unlike the other two
    ''' steps it resolves no agent IDs and changes none of this class's agent ID fields.
    ''' </summary>
    Public Function LocalJobUpdateByDestinationAgent(ByVal intLocalJobID As Integer, ByVal objJobSync As JobSync) As Integer

        Try

            ' The arguments are passed positionally, so their order must match
            ' usp_UpdatetblJobByDestinationAgent on the data context.
            dc.usp_UpdatetblJobByDestinationAgent( _
                intLocalJobID, objJobSync.Duty, objJobSync.ClearedDate, objJobSync.ClearedReferenceNo, objJobSync.DeliveryToStoreDate, objJobSync.DeliveryToClientDate, objJobSync.QuarantineClearedDate, objJobSync.CustomsRegNo, _
                objJobSync.ActualArrivalDate, objJobSync.ContainerClearedToWarehouseDate, objJobSync.DeliveryDateOffered, objJobSync.DeliveryDateAgreed, objJobSync.ShipmentMovedToStore, objJobSync.ShipmentMovedToStoreDate, objJobSync.CustomsExceptions, returnID)

            Return returnID

        Catch ex As Exception
            ' Any exception is swallowed and reported only as 0, as in the other two update steps.
            Return 0
        End Try

    End Function

#End Region

End Class
