' Sends one job record, read from a qryJobDetailsFull object, through ws in one of two ways:
' UploadJobOnServer hands it to JobSyncInsert and SynchronizeJobUpdate hands it to JobSyncUpdate.
' Both build the same flat argument list, property by property and in the same order, and they
' share no state beyond ws. Neither checks the job, returns a value or catches an exception. A
' Nothing objJob therefore fails with a NullReferenceException on its first property read, and any
' error from the call reaches whichever caller chose insert or update.
Imports WindowsApplication1.DrareNexLiveServer
Imports System.Data.SqlClient

Partial Public Class DrareNexLiveLinker
    Inherits System.ServiceProcess.ServiceBase

    'networking

    Private Sub UploadJobOnServer(ByVal objJob As qryJobDetailsFull)
        ' Arguments are matched by position, not by name, so this order must follow the parameter
        ' order of JobSyncInsert exactly. A property moved or dropped would shift every later
        ' value into the wrong parameter, and where neighbouring parameters share a type the
        ' mismatch would still compile. Nothing goes in the fourth, sixth and eighth positions,
        ' each right after the consolidation, transit and destination mover IDs, so those three
        ' parameters never get job data from here. Paired values such as NetVolumeFt and
        ' NetVolumeM, or NetWeight and NetWeightLBS, are passed as stored with no conversion, so
        ' keeping each pair consistent is left to the record.
        ws.JobSyncInsert(objJob.MoverIDOrigin, objJob.JobID, objJob.MoverIDConsolidation, Nothing, _
                    objJob.MoverIDTransit, Nothing, objJob.MoverIDDestination, Nothing, objJob.JobTypeID, objJob.JobRefID, objJob.ClientID, objJob.EntryDate, _
                    objJob.SpecialInstructions, objJob.Equipment, objJob.JobCube, objJob.CompanyName, objJob.Title, objJob.Firstname, objJob.Surname, objJob.Position, _
                    objJob.Address1, objJob.Address2, objJob.Address3, objJob.Address4, objJob.Postcode, objJob.CountryID, objJob.Zone, objJob.Telephone, _
                    objJob.Mobile, objJob.Fax, objJob.Email, objJob.DirectionNotes, objJob.BuildingType, objJob.Access, objJob.Parking, objJob.DCompanyName, objJob.DTitle, objJob.DFirstname, _
                    objJob.DSurname, objJob.DPosition, objJob.DAddress1, objJob.DAddress2, objJob.DAddress3, objJob.DAddress4, objJob.DPostcode, objJob.DCountryID, objJob.DZone, objJob.DTelephone, _
                    objJob.DMobile, objJob.DFax, objJob.DEmail, objJob.DDirectionNotes, objJob.DBuildingType, objJob.DAccess, objJob.DParking, objJob.Terms, _
                    objJob.ShippingAgentID, objJob.ShippingAgent, objJob.ShippingContact, objJob.ShippingAddress1, objJob.ShippingAddress2, objJob.ShippingAddress3, objJob.ShippingAddress4, objJob.ShippingPostcode, objJob.ShippingCountryID, objJob.ShippingLocationID, _
                    objJob.ShippingTelephone, objJob.ShippingFax, objJob.ShippingEmail, _
                    objJob.ShippingLineID, objJob.ShippingLine, objJob.ShippingLineContact, objJob.ShippingLineAddress1, objJob.ShippingLineAddress2, objJob.ShippingLineAddress3, objJob.ShippingLineAddress4, objJob.ShippingLinePostcode, objJob.ShippingLineCountryID, objJob.ShippingLineLocationID, _
                    objJob.ShippingLineTelephone, objJob.ShippingLineFax, objJob.ShippingLineEmail, _
                    objJob.ShippingConID, objJob.ShippingCon, objJob.ShippingConContact, objJob.ShippingConAddress1, objJob.ShippingConAddress2, objJob.ShippingConAddress3, objJob.ShippingConAddress4, objJob.ShippingConPostcode, objJob.ShippingConCountryID, objJob.ShippingConLocationID, _
                    objJob.ShippingConTelephone, objJob.ShippingConFax, objJob.ShippingConEmail, objJob.ShippingAgentDestID, objJob.ShippingAgentDest, objJob.ShippingContactDest, objJob.ShippingDestAddress1, objJob.ShippingDestAddress2, objJob.ShippingDestAddress3, objJob.ShippingDestAddress4, _
                    objJob.ShippingDestPostcode, objJob.ShippingDestCountryID, objJob.ShippingDestLocationID, objJob.ShippingTelephoneDest, objJob.ShippingFaxDest, objJob.ShippingEmailDest, objJob.ShippingType, _
                    objJob.VesselNo, objJob.Vessel, objJob.VesselVoyageNo, objJob.BookingRef, objJob.ACNID, objJob.BillOfLading, objJob.LoadingDate, _
                    objJob.PortDepartureCode, objJob.PortDeparture, objJob.PortArrivalCode, objJob.PortArrival, objJob.PortDischargeCode, objJob.PortDischarge, _
                    objJob.EstDateDepart, objJob.EstDateArrival, _
                    objJob.NetVolumeFt, objJob.NetVolumeM, objJob.GrossVolumeFt, objJob.GrossVolumeM, objJob.ChargeableVolumeFt, objJob.ChargeableVolumeM, _
                    objJob.NetWeight, objJob.NetWeightLBS, objJob.TareWeight, objJob.TareWeightLBS, objJob.GrossWeight, objJob.GrossWeightLBS, _
                    objJob.VolumetricWeight, objJob.VolumetricWeightLBS, objJob.ChargeableWeight, objJob.ChargeableWeightLBS, objJob.ShippingContainerNo, objJob.ShippingContainerTime, _
                    objJob.ContainerSealNo, objJob.ContainerISOType, objJob.ContainerMode, objJob.GroupageNo, objJob.AgentFaxedDate, objJob.AgentInstructedDate, _
                    objJob.AgentCourieredDate, objJob.NumberPieces, objJob.NumberCases, objJob.PackUnits, objJob.HouseBillNo, _
                    objJob.MasterHouseBillNo, objJob.OceanBillNo, objJob.MAWBNo, objJob.HAWBNo, objJob.C3FormSent, _
                    objJob.Duty, objJob.ClearedDate, objJob.ClearedReferenceNo, objJob.DutyInvoiceTo, objJob.InsuredValue, _
                    objJob.DeliveryToStoreDate, objJob.DeliveryToClientDate, objJob.QuarantineFumigation, objJob.QuarantinePerishable, objJob.QuarantineFlammable, objJob.QuarantinePersonalEffects, _
                    objJob.QuarantineHazardous, objJob.QuarantineTimber, objJob.QuarantineClearedDate, objJob.AirwaybillPrepaidWT, objJob.AirwaybillPrepaidOther, objJob.CustomsRegNo, _
                    objJob.AirwaybillNotes1, objJob.AirwaybillNotes2, objJob.IATARate, _
                    objJob.ClientPassportNumber, objJob.ClientPassportCode, objJob.ClientPassportAuthority, objJob.ClientPassportNationality, objJob.ClientPassportFirstnames, objJob.ClientPassportSurname, objJob.ClientPassportDateOfBirth, _
                    objJob.ClientPassportPlaceOfBirth, objJob.ClientPassportIssueDate, objJob.ClientPassportExpiryDate, objJob.ActualArrivalDate, objJob.ContainerClearedToWarehouseDate, objJob.DeliveryDateOffered, objJob.DeliveryDateAgreed, objJob.CustomsFormReceived, _
                    objJob.CustomsFormReceivedDate, objJob.ShipmentMovedToStore, objJob.ShipmentMovedToStoreDate, objJob.NESCertificateNumber, objJob.FlightTransferDate, objJob.FlightTransferNo, _
                    objJob.CustomsExceptions, objJob.OriginDeliveryToStoreDate, objJob.OriginCutOffDate, objJob.ArrivalAtTerminalDate)
    End Sub

    ''' <summary>
    ''' Takes the same job record as UploadJobOnServer but sends it to JobSyncUpdate instead of
    ''' JobSyncInsert; the caller decides which of the two runs for a given job.
    ''' </summary>
    Private Sub SynchronizeJobUpdate(ByVal objJob As qryJobDetailsFull)
        ' This list matches the one in UploadJobOnServer argument for argument, including the
        ' three Nothing values after the consolidation, transit and destination mover IDs. When a
        ' field is added, removed or reordered in one call, the other must change the same way, or
        ' an insert and a later update of the same job would send different values in the same
        ' position. As with the insert, every value is read straight from objJob at the moment of
        ' the call, so the update carries exactly what the record holds then.
        ws.JobSyncUpdate(objJob.MoverIDOrigin, objJob.JobID, objJob.MoverIDConsolidation, Nothing, _
                    objJob.MoverIDTransit, Nothing, objJob.MoverIDDestination, Nothing, objJob.JobTypeID, objJob.JobRefID, objJob.ClientID, objJob.EntryDate, _
                    objJob.SpecialInstructions, objJob.Equipment, objJob.JobCube, objJob.CompanyName, objJob.Title, objJob.Firstname, objJob.Surname, objJob.Position, _
                    objJob.Address1, objJob.Address2, objJob.Address3, objJob.Address4, objJob.Postcode, objJob.CountryID, objJob.Zone, objJob.Telephone, _
                    objJob.Mobile, objJob.Fax, objJob.Email, objJob.DirectionNotes, objJob.BuildingType, objJob.Access, objJob.Parking, objJob.DCompanyName, objJob.DTitle, objJob.DFirstname, _
                    objJob.DSurname, objJob.DPosition, objJob.DAddress1, objJob.DAddress2, objJob.DAddress3, objJob.DAddress4, objJob.DPostcode, objJob.DCountryID, objJob.DZone, objJob.DTelephone, _
                    objJob.DMobile, objJob.DFax, objJob.DEmail, objJob.DDirectionNotes, objJob.DBuildingType, objJob.DAccess, objJob.DParking, objJob.Terms, _
                    objJob.ShippingAgentID, objJob.ShippingAgent, objJob.ShippingContact, objJob.ShippingAddress1, objJob.ShippingAddress2, objJob.ShippingAddress3, objJob.ShippingAddress4, objJob.ShippingPostcode, objJob.ShippingCountryID, objJob.ShippingLocationID, _
                    objJob.ShippingTelephone, objJob.ShippingFax, objJob.ShippingEmail, _
                    objJob.ShippingLineID, objJob.ShippingLine, objJob.ShippingLineContact, objJob.ShippingLineAddress1, objJob.ShippingLineAddress2, objJob.ShippingLineAddress3, objJob.ShippingLineAddress4, objJob.ShippingLinePostcode, objJob.ShippingLineCountryID, objJob.ShippingLineLocationID, _
                    objJob.ShippingLineTelephone, objJob.ShippingLineFax, objJob.ShippingLineEmail, _
                    objJob.ShippingConID, objJob.ShippingCon, objJob.ShippingConContact, objJob.ShippingConAddress1, objJob.ShippingConAddress2, objJob.ShippingConAddress3, objJob.ShippingConAddress4, objJob.ShippingConPostcode, objJob.ShippingConCountryID, objJob.ShippingConLocationID, _
                    objJob.ShippingConTelephone, objJob.ShippingConFax, objJob.ShippingConEmail, objJob.ShippingAgentDestID, objJob.ShippingAgentDest, objJob.ShippingContactDest, objJob.ShippingDestAddress1, objJob.ShippingDestAddress2, objJob.ShippingDestAddress3, objJob.ShippingDestAddress4, _
                    objJob.ShippingDestPostcode, objJob.ShippingDestCountryID, objJob.ShippingDestLocationID, objJob.ShippingTelephoneDest, objJob.ShippingFaxDest, objJob.ShippingEmailDest, objJob.ShippingType, _
                    objJob.VesselNo, objJob.Vessel, objJob.VesselVoyageNo, objJob.BookingRef, objJob.ACNID, objJob.BillOfLading, objJob.LoadingDate, _
                    objJob.PortDepartureCode, objJob.PortDeparture, objJob.PortArrivalCode, objJob.PortArrival, objJob.PortDischargeCode, objJob.PortDischarge, _
                    objJob.EstDateDepart, objJob.EstDateArrival, _
                    objJob.NetVolumeFt, objJob.NetVolumeM, objJob.GrossVolumeFt, objJob.GrossVolumeM, objJob.ChargeableVolumeFt, objJob.ChargeableVolumeM, _
                    objJob.NetWeight, objJob.NetWeightLBS, objJob.TareWeight, objJob.TareWeightLBS, objJob.GrossWeight, objJob.GrossWeightLBS, _
                    objJob.VolumetricWeight, objJob.VolumetricWeightLBS, objJob.ChargeableWeight, objJob.ChargeableWeightLBS, objJob.ShippingContainerNo, objJob.ShippingContainerTime, _
                    objJob.ContainerSealNo, objJob.ContainerISOType, objJob.ContainerMode, objJob.GroupageNo, objJob.AgentFaxedDate, objJob.AgentInstructedDate, _
                    objJob.AgentCourieredDate, objJob.NumberPieces, objJob.NumberCases, objJob.PackUnits, objJob.HouseBillNo, _
                    objJob.MasterHouseBillNo, objJob.OceanBillNo, objJob.MAWBNo, objJob.HAWBNo, objJob.C3FormSent, _
                    objJob.Duty, objJob.ClearedDate, objJob.ClearedReferenceNo, objJob.DutyInvoiceTo, objJob.InsuredValue, _
                    objJob.DeliveryToStoreDate, objJob.DeliveryToClientDate, objJob.QuarantineFumigation, objJob.QuarantinePerishable, objJob.QuarantineFlammable, objJob.QuarantinePersonalEffects, _
                    objJob.QuarantineHazardous, objJob.QuarantineTimber, objJob.QuarantineClearedDate, objJob.AirwaybillPrepaidWT, objJob.AirwaybillPrepaidOther, objJob.CustomsRegNo, _
                    objJob.AirwaybillNotes1, objJob.AirwaybillNotes2, objJob.IATARate, _
                    objJob.ClientPassportNumber, objJob.ClientPassportCode, objJob.ClientPassportAuthority, objJob.ClientPassportNationality, objJob.ClientPassportFirstnames, objJob.ClientPassportSurname, objJob.ClientPassportDateOfBirth, _
                    objJob.ClientPassportPlaceOfBirth, objJob.ClientPassportIssueDate, objJob.ClientPassportExpiryDate, objJob.ActualArrivalDate, objJob.ContainerClearedToWarehouseDate, objJob.DeliveryDateOffered, objJob.DeliveryDateAgreed, objJob.CustomsFormReceived, _
                    objJob.CustomsFormReceivedDate, objJob.ShipmentMovedToStore, objJob.ShipmentMovedToStoreDate, objJob.NESCertificateNumber, objJob.FlightTransferDate, objJob.FlightTransferNo, _
                    objJob.CustomsExceptions, objJob.OriginDeliveryToStoreDate, objJob.OriginCutOffDate, objJob.ArrivalAtTerminalDate)
    End Sub


 End Class
