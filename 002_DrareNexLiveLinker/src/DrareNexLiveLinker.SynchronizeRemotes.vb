' Copies job records between the local store and a remote side in both directions, inside the
' DrareNexLiveLinker class, which inherits ServiceBase. Outbound, three functions each read one
' role's share of a qryJobDetailsFull row and pass it to a matching ws.JobSyncUpdateBy... method,
' for the origin, consolidator and destination agent. Inbound, LocalJobInsert takes a whole
' JobSync, turns its four mover short names into local agent IDs and writes everything in one
' linq.JobInsert call. The ws and linq members are the only shared state, and nothing here
' enforces an order among these calls.
Imports System.ServiceProcess
Imports System.Web
Imports System.Net.Mail
Imports System.Xml
Imports System.Timers
Imports WindowsApplication1.DrareNexLiveServer

Partial Public Class DrareNexLiveLinker
    Inherits System.ServiceProcess.ServiceBase

#Region "Synchronize remotes"

    ''' <summary>
    ''' Sends the origin agent's part of a job: client and collection details, the D-prefixed
    ''' delivery details, the shipping agent and ShippingCon contact blocks, shipping type, volumes
    ''' and weights, agent dates, piece and case counts, quarantine flags, passport details, the
    ''' customs form and the origin store, cut-off and terminal dates. Apart from JobID, none of
    ''' these fields is sent by the consolidator or destination update, so each role's call carries
    ''' a separate slice of the job. The Integer from ws is returned unchanged, and its meaning is
    ''' set by that method.
    ''' </summary>
    Private Function UploadedJobUpdateByOriginAgent(objJob As qryJobDetailsFull) As Integer
        ' Unlike the other two updates, MoverIDOrigin comes first and JobID second. This call also
        ' sends MoverIDConsolidation, while MoverIDTransit and MoverIDDestination are sent only by
        ' the consolidator update. Arguments bind by position, so this list must follow the remote
        ' method's parameter order. Many neighbours share a type, such as Address1 to Address4,
        ' the Ft and M volume pairs and the plain and LBS weight pairs. A swapped pair would still
        ' compile and send values into the wrong fields.
        Return ws.JobSyncUpdateByOriginAgent(objJob.MoverIDOrigin, _
                                      objJob.JobID, _
                                      objJob.MoverIDConsolidation, _
                                      objJob.JobTypeID, _
                                      objJob.JobRefID, _
                                      objJob.ClientID, _
                                      objJob.EntryDate, _
                                      objJob.SpecialInstructions, _
                                      objJob.Equipment, _
                                      objJob.JobCube, _
                                      objJob.CompanyName, _
                                      objJob.Title, _
                                      objJob.Firstname, _
                                      objJob.Surname, _
                                      objJob.Position, _
                                      objJob.Address1, _
                                      objJob.Address2, _
                                      objJob.Address3, _
                                      objJob.Address4, _
                                      objJob.Postcode, _
                                      objJob.CountryID, _
                                      objJob.Zone, _
                                      objJob.Telephone, _
                                      objJob.Mobile, _
                                      objJob.Fax, _
                                      objJob.Email, _
                                      objJob.DirectionNotes, _
                                      objJob.BuildingType, _
                                      objJob.Access, _
                                      objJob.Parking, _
                                      objJob.DCompanyName, _
                                      objJob.DTitle, _
                                      objJob.DFirstname, _
                                      objJob.DSurname, _
                                      objJob.DPosition, _
                                      objJob.DAddress1, _
                                      objJob.DAddress2, _
                                      objJob.DAddress3, _
                                      objJob.DAddress4, _
                                      objJob.DPostcode, _
                                      objJob.DCountryID, _
                                      objJob.DZone, _
                                      objJob.DTelephone, _
                                      objJob.DMobile, _
                                      objJob.DFax, _
                                      objJob.DEmail, _
                                      objJob.DDirectionNotes, _
                                      objJob.DBuildingType, _
                                      objJob.DAccess, _
                                      objJob.DParking, _
                                      objJob.Terms, _
                                      objJob.ShippingAgentID, _
                                      objJob.ShippingAgent, _
                                      objJob.ShippingContact, _
                                      objJob.ShippingAddress1, _
                                      objJob.ShippingAddress2, _
                                      objJob.ShippingAddress3, _
                                      objJob.ShippingAddress4, _
                                      objJob.ShippingPostcode, _
                                      objJob.ShippingCountryID, _
                                      objJob.ShippingLocationID, _
                                      objJob.ShippingTelephone, _
                                      objJob.ShippingFax, _
                                      objJob.ShippingEmail, _
                                      objJob.ShippingConID, _
                                      objJob.ShippingCon, _
                                      objJob.ShippingConContact, _
                                      objJob.ShippingConAddress1, _
                                      objJob.ShippingConAddress2, _
                                      objJob.ShippingConAddress3, _
                                      objJob.ShippingConAddress4, _
                                      objJob.ShippingConPostcode, _
                                      objJob.ShippingConCountryID, _
                                      objJob.ShippingConLocationID, _
                                      objJob.ShippingConTelephone, _
                                      objJob.ShippingConFax, _
                                      objJob.ShippingConEmail, _
                                      objJob.ShippingType, _
                                      objJob.NetVolumeFt, _
                                      objJob.NetVolumeM, _
                                      objJob.GrossVolumeFt, _
                                      objJob.GrossVolumeM, _
                                      objJob.ChargeableVolumeFt, _
                                      objJob.ChargeableVolumeM, _
                                      objJob.NetWeight, _
                                      objJob.NetWeightLBS, _
                                      objJob.TareWeight, _
                                      objJob.TareWeightLBS, _
                                      objJob.GrossWeight, _
                                      objJob.GrossWeightLBS, _
                                      objJob.VolumetricWeight, _
                                      objJob.VolumetricWeightLBS, _
                                      objJob.ChargeableWeight, _
                                      objJob.ChargeableWeightLBS, _
                                      objJob.AgentFaxedDate, _
                                      objJob.AgentInstructedDate, _
                                      objJob.AgentCourieredDate, _
                                      objJob.NumberPieces, _
                                      objJob.NumberCases, _
                                      objJob.PackUnits, _
                                      objJob.C3FormSent, _
                                      objJob.DutyInvoiceTo, _
                                      objJob.InsuredValue, _
                                      objJob.QuarantineFumigation, _
                                      objJob.QuarantinePerishable, _
                                      objJob.QuarantineFlammable, _
                                      objJob.QuarantinePersonalEffects, _
                                      objJob.QuarantineHazardous, _
                                      objJob.QuarantineTimber, _
                                      objJob.ClientPassportNumber, _
                                      objJob.ClientPassportCode, _
                                      objJob.ClientPassportAuthority, _
                                      objJob.ClientPassportNationality, _
                                      objJob.ClientPassportFirstnames, _
                                      objJob.ClientPassportSurname, _
                                      objJob.ClientPassportDateOfBirth, _
                                      objJob.ClientPassportPlaceOfBirth, _
                                      objJob.ClientPassportIssueDate, _
                                      objJob.ClientPassportExpiryDate, _
                                      objJob.CustomsFormReceived, _
                                      objJob.CustomsFormReceivedDate, _
                                      objJob.OriginDeliveryToStoreDate, _
                                      objJob.OriginCutOffDate, _
                                      objJob.ArrivalAtTerminalDate)

    End Function

    ''' <summary>
    ''' Sends the consolidator agent's part of a job, keyed by JobID alone. It covers the transit
    ''' and destination mover IDs, the shipping line contact block, the destination shipping agent
    ''' block, vessel and voyage, booking and bill of lading, the departure, arrival and discharge
    ''' ports with their codes, estimated dates, container details, groupage and house, master,
    ''' ocean and air bill numbers, airwaybill charges and notes, IATA rate, NES certificate and
    ''' flight transfer. The result from ws is returned unchanged.
    ''' </summary>
    Private Function UploadedJobUpdateByConsolidatorAgent(objJob As qryJobDetailsFull) As Integer
        ' The ID fields ShippingLineID and ShippingAgentDestID go out next to their names, as
        ' ShippingAgentID and ShippingConID do in the origin update. The inbound insert drops all
        ' four and puts resolved mover IDs in those slots instead. The destination block mixes
        ' naming styles: ShippingDestAddress1 sits beside ShippingContactDest and
        ' ShippingTelephoneDest. Check each name against the remote parameter list when adding
        ' fields, because a same-typed neighbour placed in the wrong position would still compile.
        Return ws.JobSyncUpdateByConsolidatorAgent(objJob.JobID, _
                                                   objJob.MoverIDTransit, _
                                                   objJob.MoverIDDestination, _
                                                   objJob.ShippingLineID, _
                                                   objJob.ShippingLine, _
                                                   objJob.ShippingLineContact, _
                                                   objJob.ShippingLineAddress1, _
                                                   objJob.ShippingLineAddress2, _
                                                   objJob.ShippingLineAddress3, _
                                                   objJob.ShippingLineAddress4, _
                                                   objJob.ShippingLinePostcode, _
                                                   objJob.ShippingLineCountryID, _
                                                   objJob.ShippingLineLocationID, _
                                                   objJob.ShippingLineTelephone, _
                                                   objJob.ShippingLineFax, _
                                                   objJob.ShippingLineEmail, _
                                                   objJob.ShippingAgentDestID, _
                                                   objJob.ShippingAgentDest, _
                                                   objJob.ShippingContactDest, _
                                                   objJob.ShippingDestAddress1, _
                                                   objJob.ShippingDestAddress2, _
                                                   objJob.ShippingDestAddress3, _
                                                   objJob.ShippingDestAddress4, _
                                                   objJob.ShippingDestPostcode, _
                                                   objJob.ShippingDestCountryID, _
                                                   objJob.ShippingDestLocationID, _
                                                   objJob.ShippingTelephoneDest, _
                                                   objJob.ShippingFaxDest, _
                                                   objJob.ShippingEmailDest, _
                                                   objJob.VesselNo, _
                                                   objJob.Vessel, _
                                                   objJob.VesselVoyageNo, _
                                                   objJob.BookingRef, _
                                                   objJob.ACNID, _
                                                   objJob.BillOfLading, _
                                                   objJob.LoadingDate, _
                                                   objJob.PortDepartureCode, _
                                                   objJob.PortDeparture, _
                                                   objJob.PortArrivalCode, _
                                                   objJob.PortArrival, _
                                                   objJob.PortDischargeCode, _
                                                   objJob.PortDischarge, _
                                                   objJob.EstDateDepart, _
                                                   objJob.EstDateArrival, _
                                                   objJob.ShippingContainerNo, _
                                                   objJob.ShippingContainerTime, _
                                                   objJob.ContainerSealNo, _
                                                   objJob.ContainerISOType, _
                                                   objJob.ContainerMode, _
                                                   objJob.GroupageNo, _
                                                   objJob.HouseBillNo, _
                                                   objJob.MasterHouseBillNo, _
                                                   objJob.OceanBillNo, _
                                                   objJob.MAWBNo, _
                                                   objJob.HAWBNo, _
                                                   objJob.AirwaybillPrepaidWT, _
                                                   objJob.AirwaybillPrepaidOther, _
                                                   objJob.AirwaybillNotes1, _
                                                   objJob.AirwaybillNotes2, _
                                                   objJob.IATARate, _
                                                   objJob.NESCertificateNumber, _
                                                   objJob.FlightTransferDate, _
                                                   objJob.FlightTransferNo)
    End Function

    ''' <summary>
    ''' Sends the destination agent's part of a job, keyed by JobID. It covers duty, customs
    ''' clearance date and reference, customs registration, delivery to store and to client,
    ''' quarantine clearance, actual arrival, container clearance to warehouse, offered and agreed
    ''' delivery dates, the move-to-store flag and date, and customs exceptions. No mover ID is
    ''' sent, so this call cannot change which agents are attached to the job. The Integer result
    ''' comes straight from ws.
    ''' </summary>
    Private Function UploadedJobUpdateByDestinationAgent(objJob As qryJobDetailsFull) As Integer
        ' ShipmentMovedToStore and ShipmentMovedToStoreDate travel together, as
        ' CustomsFormReceived and its date do in the origin update. Changing one of a flag and
        ' date pair without the other on the remote side would leave them out of step.
        Return ws.JobSyncUpdateByDestinationAgent(objJob.JobID, _
                                                  objJob.Duty, _
                                                  objJob.ClearedDate, _
                                                  objJob.ClearedReferenceNo, _
                                                  objJob.DeliveryToStoreDate, _
                                                  objJob.DeliveryToClientDate, _
                                                  objJob.QuarantineClearedDate, _
                                                  objJob.CustomsRegNo, _
                                                  objJob.ActualArrivalDate, _
                                                  objJob.ContainerClearedToWarehouseDate, _
                                                  objJob.DeliveryDateOffered, _
                                                  objJob.DeliveryDateAgreed, _
                                                  objJob.ShipmentMovedToStore, _
                                                  objJob.ShipmentMovedToStoreDate, _
                                                  objJob.CustomsExceptions)

    End Function

    ''' <summary>
    ''' Inbound counterpart of the three uploads. It writes a whole JobSync locally in one call
    ''' rather than splitting it by role, so every field the uploads send, except the four remote
    ''' agent IDs, ends up in a single JobInsert. objJobSync.JobID is not passed, so the new local
    ''' record's identity comes from JobInsert and not from the remote job. Calling this twice for
    ''' the same JobSync calls JobInsert twice, and nothing here checks whether the job already
    ''' exists locally.
    ''' </summary>
    Private Function LocalJobInsert(objJobSync As JobSync) As Integer

        ' In VB.NET the trailing As Integer types all five names, so each is an Integer that
        ' starts at 0.
        Dim MoverIDOrigin, MoverIDConsolidation, MoverIDTransit, MoverIDDestination, ret As Integer
        ' The JobSync mover fields are used only as lookup keys. Each is passed to
        ' AgentIDByShortName, and only the resulting local integer ID reaches JobInsert. The four
        ' lookups are independent, so the same short name in two roles gives the same local ID in
        ' both slots.
        MoverIDOrigin = linq.AgentIDByShortName(objJobSync.MoverIDOrigin)
        MoverIDConsolidation = linq.AgentIDByShortName(objJobSync.MoverIDConsolidation)
        MoverIDTransit = linq.AgentIDByShortName(objJobSync.MoverIDTransit)
        ' All four lookups finish before the insert starts, so JobInsert is never called with a
        ' partly resolved set of mover IDs. Any failure inside AgentIDByShortName stops the method
        ' before anything is written by JobInsert.
        MoverIDDestination = linq.AgentIDByShortName(objJobSync.MoverIDDestination)

        ' Each local mover ID takes the slot just before the contact block it heads. MoverIDOrigin
        ' comes before ShippingAgent, MoverIDTransit before ShippingLine, MoverIDConsolidation
        ' before ShippingCon, and MoverIDDestination before ShippingAgentDest. The separate
        ' ShippingAgentID, ShippingLineID, ShippingConID and ShippingAgentDestID that the uploads
        ' send are not used here. The argument order must track JobInsert's parameter list
        ' exactly, because most neighbours are strings or dates and a shift would still compile.
        ' ret goes last so JobInsert can write its result into it.
        linq.JobInsert(objJobSync.JobTypeID, _
                       objJobSync.JobRefID, _
                       objJobSync.ClientID, _
                       objJobSync.EntryDate, _
                       objJobSync.SpecialInstructions, _
                       objJobSync.Equipment, _
                       objJobSync.JobCube, _
                       objJobSync.CompanyName, _
                       objJobSync.Title, _
                       objJobSync.Firstname, _
                       objJobSync.Surname, _
                       objJobSync.Position, _
                       objJobSync.Address1, _
                       objJobSync.Address2, _
                       objJobSync.Address3, _
                       objJobSync.Address4, _
                       objJobSync.Postcode, _
                       objJobSync.CountryID, _
                       objJobSync.Zone, _
                       objJobSync.Telephone, _
                       objJobSync.Mobile, _
                       objJobSync.Fax, _
                       objJobSync.Email, _
                       objJobSync.DirectionNotes, _
                       objJobSync.BuildingType, _
                       objJobSync.Access, _
                       objJobSync.Parking, _
                       objJobSync.DCompanyName, _
                       objJobSync.DTitle, _
                       objJobSync.DFirstname, _
                       objJobSync.DSurname, _
                       objJobSync.DPosition, _
                       objJobSync.DAddress1, _
                       objJobSync.DAddress2, _
                       objJobSync.DAddress3, _
                       objJobSync.DAddress4, _
                       objJobSync.DPostcode, _
                       objJobSync.DCountryID, _
                       objJobSync.DZone, _
                       objJobSync.DTelephone, _
                       objJobSync.DMobile, _
                       objJobSync.DFax, _
                       objJobSync.DEmail, _
                       objJobSync.DDirectionNotes, _
                       objJobSync.DBuildingType, _
                       objJobSync.DAccess, _
                       objJobSync.DParking, _
                       objJobSync.Terms, _
                       MoverIDOrigin, _
                       objJobSync.ShippingAgent, _
                       objJobSync.ShippingContact, _
                       objJobSync.ShippingAddress1, _
                       objJobSync.ShippingAddress2, _
                       objJobSync.ShippingAddress3, _
                       objJobSync.ShippingAddress4, _
                       objJobSync.ShippingPostcode, _
                       objJobSync.ShippingCountryID, _
                       objJobSync.ShippingLocationID, _
                       objJobSync.ShippingTelephone, _
                       objJobSync.ShippingFax, _
                       objJobSync.ShippingEmail, _
                       MoverIDTransit, _
                       objJobSync.ShippingLine, _
                       objJobSync.ShippingLineContact, _
                       objJobSync.ShippingLineAddress1, _
                       objJobSync.ShippingLineAddress2, _
                       objJobSync.ShippingLineAddress3, _
                       objJobSync.ShippingLineAddress4, _
                       objJobSync.ShippingLinePostcode, _
                       objJobSync.ShippingLineCountryID, _
                       objJobSync.ShippingLineLocationID, _
                       objJobSync.ShippingLineTelephone, _
                       objJobSync.ShippingLineFax, _
                       objJobSync.ShippingLineEmail, _
                       MoverIDConsolidation, _
                       objJobSync.ShippingCon, _
                       objJobSync.ShippingConContact, _
                       objJobSync.ShippingConAddress1, _
                       objJobSync.ShippingConAddress2, _
                       objJobSync.ShippingConAddress3, _
                       objJobSync.ShippingConAddress4, _
                       objJobSync.ShippingConPostcode, _
                       objJobSync.ShippingConCountryID, _
                       objJobSync.ShippingConLocationID, _
                       objJobSync.ShippingConTelephone, _
                       objJobSync.ShippingConFax, _
                       objJobSync.ShippingConEmail, _
                       MoverIDDestination, _
                       objJobSync.ShippingAgentDest, _
                       objJobSync.ShippingContactDest, _
                       objJobSync.ShippingDestAddress1, _
                       objJobSync.ShippingDestAddress2, _
                       objJobSync.ShippingDestAddress3, _
                       objJobSync.ShippingDestAddress4, _
                       objJobSync.ShippingDestPostcode, _
                       objJobSync.ShippingDestCountryID, _
                       objJobSync.ShippingDestLocationID, _
                       objJobSync.ShippingTelephoneDest, _
                       objJobSync.ShippingFaxDest, _
                       objJobSync.ShippingEmailDest, _
                       objJobSync.ShippingType, _
                       objJobSync.VesselNo, _
                       objJobSync.Vessel, _
                       objJobSync.VesselVoyageNo, _
                       objJobSync.BookingRef, _
                       objJobSync.ACNID, _
                       objJobSync.BillOfLading, _
                       objJobSync.LoadingDate, _
                       objJobSync.PortDepartureCode, _
                       objJobSync.PortDeparture, _
                       objJobSync.PortArrivalCode, _
                       objJobSync.PortArrival, _
                       objJobSync.PortDischargeCode, _
                       objJobSync.PortDischarge, _
                       objJobSync.EstDateDepart, _
                       objJobSync.EstDateArrival, _
                       objJobSync.NetVolumeFt, _
                       objJobSync.NetVolumeM, _
                       objJobSync.GrossVolumeFt, _
                       objJobSync.GrossVolumeM, _
                       objJobSync.ChargeableVolumeFt, _
                       objJobSync.ChargeableVolumeM, _
                       objJobSync.NetWeight, _
                       objJobSync.NetWeightLBS, _
                       objJobSync.TareWeight, _
                       objJobSync.TareWeightLBS, _
                       objJobSync.GrossWeight, _
                       objJobSync.GrossWeightLBS, _
                       objJobSync.VolumetricWeight, _
                       objJobSync.VolumetricWeightLBS, _
                       objJobSync.ChargeableWeight, _
                       objJobSync.ChargeableWeightLBS, _
                       objJobSync.ShippingContainerNo, _
                       objJobSync.ShippingContainerTime, _
                       objJobSync.ContainerSealNo, _
                       objJobSync.ContainerISOType, _
                       objJobSync.ContainerMode, _
                       objJobSync.GroupageNo, _
                       objJobSync.AgentFaxedDate, _
                       objJobSync.AgentInstructedDate, _
                       objJobSync.AgentCourieredDate, _
                       objJobSync.NumberPieces, _
                       objJobSync.NumberCases, _
                       objJobSync.PackUnits, _
                       objJobSync.HouseBillNo, _
                       objJobSync.MasterHouseBillNo, _
                       objJobSync.OceanBillNo, _
                       objJobSync.MAWBNo, _
                       objJobSync.HAWBNo, _
                       objJobSync.C3FormSent, _
                       objJobSync.Duty, _
                       objJobSync.ClearedDate, _
                       objJobSync.ClearedReferenceNo, _
                       objJobSync.DutyInvoiceTo, _
                       objJobSync.InsuredValue, _
                       objJobSync.DeliveryToStoreDate, _
                       objJobSync.DeliveryToClientDate, _
                       objJobSync.QuarantineFumigation, _
                       objJobSync.QuarantinePerishable, _
                       objJobSync.QuarantineFlammable, _
                       objJobSync.QuarantinePersonalEffects, _
                       objJobSync.QuarantineHazardous, _
                       objJobSync.QuarantineTimber, _
                       objJobSync.QuarantineClearedDate, _
                       objJobSync.AirwaybillPrepaidWT, _
                       objJobSync.AirwaybillPrepaidOther, _
                       objJobSync.CustomsRegNo, _
                       objJobSync.AirwaybillNotes1, _
                       objJobSync.AirwaybillNotes2, _
                       objJobSync.IATARate, _
                       objJobSync.ClientPassportNumber, _
                       objJobSync.ClientPassportCode, _
                       objJobSync.ClientPassportAuthority, _
                       objJobSync.ClientPassportNationality, _
                       objJobSync.ClientPassportFirstnames, _
                       objJobSync.ClientPassportSurname, _
                       objJobSync.ClientPassportDateOfBirth, _
                       objJobSync.ClientPassportPlaceOfBirth, _
                       objJobSync.ClientPassportIssueDate, _
                       objJobSync.ClientPassportExpiryDate, _
                       objJobSync.ActualArrivalDate, _
                       objJobSync.ContainerClearedToWarehouseDate, _
                       objJobSync.DeliveryDateOffered, _
                       objJobSync.DeliveryDateAgreed, _
                       objJobSync.CustomsFormReceived, _
                       objJobSync.CustomsFormReceivedDate, _
                       objJobSync.ShipmentMovedToStore, _
                       objJobSync.ShipmentMovedToStoreDate, _
                       objJobSync.NESCertificateNumber, _
                       objJobSync.FlightTransferDate, _
                       objJobSync.FlightTransferNo, _
                       objJobSync.CustomsExceptions, _
                       objJobSync.OriginDeliveryToStoreDate, _
                       objJobSync.OriginCutOffDate, _
                       objJobSync.ArrivalAtTerminalDate, ret)
        ' The value returned is whatever JobInsert left in ret. Because ret was declared without
        ' an initializer, it is 0 if JobInsert does not write to it.
        Return ret

    End Function

#End Region

End Class
