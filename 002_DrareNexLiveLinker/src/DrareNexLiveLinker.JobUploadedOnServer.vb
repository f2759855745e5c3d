Imports System.ServiceProcess
Imports ADODB
Imports WindowsApplication1.DrareNexLiveServer
Imports System.ServiceModel
Partial Public Class DrareNexLiveLinker


    Inherits System.ServiceProcess.ServiceBase

    ''' <summary>
    ''' Reads every job row the server reports and builds one JobSync per row. It returns a list
    ''' with at least one item when rows came back. It returns Nothing when the table is missing
    ''' or has no rows, and passes on the exception when any step throws. Callers must test for
    ''' Nothing before iterating.
    ''' </summary>
    Private Function JobUploadedOnServer() As List(Of JobSync)
        ' The list is returned only after the last row has been read. A failure partway through
        ' discards the records already built instead of returning a partial list.
        Dim lstJUOS As New List(Of JobSync)
        ' The ws web service client is a class-level member, and SynchronizeJob uses it to write
        ' local JobIDs back to the server. This method only reads through it. Both that read and
        ' the row loop sit inside this Try, so a failure in either one reaches the same Catch.
        Try
            ' The whole table is taken in one read and nothing here pages or limits it, so every
            ' uploaded job arrives in a single call. An exception from this read lands in the
            ' Catch below.
            Dim dtJobSyncOnServer As DataTable = ws.JobSyncData
            ' AndAlso matters here: with And, Rows would be read on a Nothing table and throw. A
            ' table with zero rows is treated the same as no table and gives Nothing, not an empty
            ' list.
            If IsNothing(dtJobSyncOnServer) = False AndAlso dtJobSyncOnServer.Rows.Count <> 0 Then
                ' Rows are handled in the order the table holds them and are not checked against
                ' each other. A JobID that appears in two rows yields two records.
                For Each dR As DataRow In dtJobSyncOnServer.Rows
                    ' A new JobSync is made for each row. If one instance were reused across
                    ' iterations, every list entry would be the same object, and all of them would
                    ' show the values of the last row.
                    Dim objJSS As New JobSync
                    ' JobID is the only column copied without the DBNull test, so its value goes
                    ' into the record exactly as the row holds it.
                    objJSS.JobID = dR("JobID")
                    ' Every remaining column follows this pattern: DBNull becomes Nothing, and
                    ' anything else is the column value. IIf is a function, so both branches are
                    ' always evaluated; reading dR(...) on a null column returns DBNull.Value
                    ' without throwing. The result is typed Object and is converted at run time to
                    ' the property's type. Where a property is a value type, Nothing becomes its
                    ' default: 0 for numbers, False for Boolean, 01/01/0001 00:00 for Date. A null
                    ' column and a real 0, False or that date then look the same in the record.
                    objJSS.MoverIDOrigin = IIf(IsDBNull(dR("MoverIDOrigin")), Nothing, dR("MoverIDOrigin"))
                    ' Each name in dR("...") must match a column in the returned table exactly. An
                    ' unknown name throws ArgumentException, and a value that will not convert to
                    ' its property throws InvalidCastException. Either one ends the whole method
                    ' with Nothing, so one bad column loses every row, not just the one being
                    ' read.
                    objJSS.JobIDOrigin = IIf(IsDBNull(dR("JobIDOrigin")), Nothing, dR("JobIDOrigin"))
                    ' SynchronizeJob compares each MoverID field set here with this mover's
                    ' DrareNexCompanyID to decide which roles it holds on the job. It pairs each
                    ' one with the matching JobID field to choose between inserting a local job
                    ' and looking one up.
                    objJSS.MoverIDConsolidation = IIf(IsDBNull(dR("MoverIDConsolidation")), Nothing, dR("MoverIDConsolidation"))
                    ' When SynchronizeJob finds this mover in the consolidation role, it tests
                    ' this field with IsNothing. If the field is Nothing, it inserts a local job
                    ' and sends the new ID to the server. If it holds a value, that value is used
                    ' to look up the existing local job.
                    objJSS.JobIDConsolidation = IIf(IsDBNull(dR("JobIDConsolidation")), Nothing, dR("JobIDConsolidation"))
                    ' The transit and destination pairs are read in the same way as the origin and
                    ' consolidation pairs above. SynchronizeJob checks all four JobID fields when
                    ' deciding whether a local job has already been uploaded.
                    objJSS.MoverIDTransit = IIf(IsDBNull(dR("MoverIDTransit")), Nothing, dR("MoverIDTransit"))
                    objJSS.JobIDTransit = IIf(IsDBNull(dR("JobIDTransit")), Nothing, dR("JobIDTransit"))
                    objJSS.MoverIDDestination = IIf(IsDBNull(dR("MoverIDDestination")), Nothing, dR("MoverIDDestination"))
                    objJSS.JobIDDestination = IIf(IsDBNull(dR("JobIDDestination")), Nothing, dR("JobIDDestination"))
                    ' On every line the property name and the column string are identical, but
                    ' they are not linked. A JobSync property can be renamed only if the quoted
                    ' column name is left as it is.
                    objJSS.JobTypeID = IIf(IsDBNull(dR("JobTypeID")), Nothing, dR("JobTypeID"))
                    objJSS.JobRefID = IIf(IsDBNull(dR("JobRefID")), Nothing, dR("JobRefID"))
                    objJSS.ClientID = IIf(IsDBNull(dR("ClientID")), Nothing, dR("ClientID"))
                    ' Nothing in this method compares EntryDate with the current time or with any
                    ' other date. The value is copied through as the server holds it.
                    objJSS.EntryDate = IIf(IsDBNull(dR("EntryDate")), Nothing, dR("EntryDate"))
                    objJSS.SpecialInstructions = IIf(IsDBNull(dR("SpecialInstructions")), Nothing, dR("SpecialInstructions"))
                    objJSS.Equipment = IIf(IsDBNull(dR("Equipment")), Nothing, dR("Equipment"))
                    objJSS.JobCube = IIf(IsDBNull(dR("JobCube")), Nothing, dR("JobCube"))
                    objJSS.CompanyName = IIf(IsDBNull(dR("CompanyName")), Nothing, dR("CompanyName"))
                    objJSS.Title = IIf(IsDBNull(dR("Title")), Nothing, dR("Title"))
                    objJSS.Firstname = IIf(IsDBNull(dR("Firstname")), Nothing, dR("Firstname"))
                    objJSS.Surname = IIf(IsDBNull(dR("Surname")), Nothing, dR("Surname"))
                    objJSS.Position = IIf(IsDBNull(dR("Position")), Nothing, dR("Position"))
                    objJSS.Address1 = IIf(IsDBNull(dR("Address1")), Nothing, dR("Address1"))
                    objJSS.Address2 = IIf(IsDBNull(dR("Address2")), Nothing, dR("Address2"))
                    objJSS.Address3 = IIf(IsDBNull(dR("Address3")), Nothing, dR("Address3"))
                    objJSS.Address4 = IIf(IsDBNull(dR("Address4")), Nothing, dR("Address4"))
                    objJSS.Postcode = IIf(IsDBNull(dR("Postcode")), Nothing, dR("Postcode"))
                    objJSS.CountryID = IIf(IsDBNull(dR("CountryID")), Nothing, dR("CountryID"))
                    objJSS.Zone = IIf(IsDBNull(dR("Zone")), Nothing, dR("Zone"))
                    objJSS.Telephone = IIf(IsDBNull(dR("Telephone")), Nothing, dR("Telephone"))
                    objJSS.Mobile = IIf(IsDBNull(dR("Mobile")), Nothing, dR("Mobile"))
                    objJSS.Fax = IIf(IsDBNull(dR("Fax")), Nothing, dR("Fax"))
                    objJSS.Email = IIf(IsDBNull(dR("Email")), Nothing, dR("Email"))
                    objJSS.DirectionNotes = IIf(IsDBNull(dR("DirectionNotes")), Nothing, dR("DirectionNotes"))
                    objJSS.BuildingType = IIf(IsDBNull(dR("BuildingType")), Nothing, dR("BuildingType"))
                    objJSS.Access = IIf(IsDBNull(dR("Access")), Nothing, dR("Access"))
                    objJSS.Parking = IIf(IsDBNull(dR("Parking")), Nothing, dR("Parking"))
                    ' The D-prefixed columns repeat the name, contact and address set above,
                    ' column for column. Each one is read from its own column, so one set being
                    ' null has no effect on the other.
                    objJSS.DCompanyName = IIf(IsDBNull(dR("DCompanyName")), Nothing, dR("DCompanyName"))
                    objJSS.DTitle = IIf(IsDBNull(dR("DTitle")), Nothing, dR("DTitle"))
                    objJSS.DFirstname = IIf(IsDBNull(dR("DFirstname")), Nothing, dR("DFirstname"))
                    objJSS.DSurname = IIf(IsDBNull(dR("DSurname")), Nothing, dR("DSurname"))
                    objJSS.DPosition = IIf(IsDBNull(dR("DPosition")), Nothing, dR("DPosition"))
                    objJSS.DAddress1 = IIf(IsDBNull(dR("DAddress1")), Nothing, dR("DAddress1"))
                    objJSS.DAddress2 = IIf(IsDBNull(dR("DAddress2")), Nothing, dR("DAddress2"))
                    objJSS.DAddress3 = IIf(IsDBNull(dR("DAddress3")), Nothing, dR("DAddress3"))
                    objJSS.DAddress4 = IIf(IsDBNull(dR("DAddress4")), Nothing, dR("DAddress4"))
                    objJSS.DPostcode = IIf(IsDBNull(dR("DPostcode")), Nothing, dR("DPostcode"))
                    objJSS.DCountryID = IIf(IsDBNull(dR("DCountryID")), Nothing, dR("DCountryID"))
                    objJSS.DZone = IIf(IsDBNull(dR("DZone")), Nothing, dR("DZone"))
                    objJSS.DTelephone = IIf(IsDBNull(dR("DTelephone")), Nothing, dR("DTelephone"))
                    objJSS.DMobile = IIf(IsDBNull(dR("DMobile")), Nothing, dR("DMobile"))
                    objJSS.DFax = IIf(IsDBNull(dR("DFax")), Nothing, dR("DFax"))
                    objJSS.DEmail = IIf(IsDBNull(dR("DEmail")), Nothing, dR("DEmail"))
                    objJSS.DDirectionNotes = IIf(IsDBNull(dR("DDirectionNotes")), Nothing, dR("DDirectionNotes"))
                    objJSS.DBuildingType = IIf(IsDBNull(dR("DBuildingType")), Nothing, dR("DBuildingType"))
                    objJSS.DAccess = IIf(IsDBNull(dR("DAccess")), Nothing, dR("DAccess"))
                    objJSS.DParking = IIf(IsDBNull(dR("DParking")), Nothing, dR("DParking"))
                    ' Terms is the last of the non-shipping contact fields. The shipping details
                    ' that follow are laid out as four blocks that repeat the same column set.
                    objJSS.Terms = IIf(IsDBNull(dR("Terms")), Nothing, dR("Terms"))
                    ' This is the first of four blocks of fourteen columns each: an ID, a name, a
                    ' contact, four address lines, postcode, country ID, location ID, telephone,
                    ' fax and email. The ShippingLine, ShippingCon and Dest blocks below follow
                    ' the same layout.
                    objJSS.ShippingAgentID = IIf(IsDBNull(dR("ShippingAgentID")), Nothing, dR("ShippingAgentID"))
                    objJSS.ShippingAgent = IIf(IsDBNull(dR("ShippingAgent")), Nothing, dR("ShippingAgent"))
                    objJSS.ShippingContact = IIf(IsDBNull(dR("ShippingContact")), Nothing, dR("ShippingContact"))
                    objJSS.ShippingAddress1 = IIf(IsDBNull(dR("ShippingAddress1")), Nothing, dR("ShippingAddress1"))
                    objJSS.ShippingAddress2 = IIf(IsDBNull(dR("ShippingAddress2")), Nothing, dR("ShippingAddress2"))
                    objJSS.ShippingAddress3 = IIf(IsDBNull(dR("ShippingAddress3")), Nothing, dR("ShippingAddress3"))
                    objJSS.ShippingAddress4 = IIf(IsDBNull(dR("ShippingAddress4")), Nothing, dR("ShippingAddress4"))
                    objJSS.ShippingPostcode = IIf(IsDBNull(dR("ShippingPostcode")), Nothing, dR("ShippingPostcode"))
                    objJSS.ShippingCountryID = IIf(IsDBNull(dR("ShippingCountryID")), Nothing, dR("ShippingCountryID"))
                    objJSS.ShippingLocationID = IIf(IsDBNull(dR("ShippingLocationID")), Nothing, dR("ShippingLocationID"))
                    objJSS.ShippingTelephone = IIf(IsDBNull(dR("ShippingTelephone")), Nothing, dR("ShippingTelephone"))
                    objJSS.ShippingFax = IIf(IsDBNull(dR("ShippingFax")), Nothing, dR("ShippingFax"))
                    objJSS.ShippingEmail = IIf(IsDBNull(dR("ShippingEmail")), Nothing, dR("ShippingEmail"))
                    ' An ID and its name are taken from two separate columns. Nothing here checks
                    ' that they describe the same party, so a row can carry an ID together with a
                    ' null name, or the other way round.
                    objJSS.ShippingLineID = IIf(IsDBNull(dR("ShippingLineID")), Nothing, dR("ShippingLineID"))
                    objJSS.ShippingLine = IIf(IsDBNull(dR("ShippingLine")), Nothing, dR("ShippingLine"))
                    objJSS.ShippingLineContact = IIf(IsDBNull(dR("ShippingLineContact")), Nothing, dR("ShippingLineContact"))
                    objJSS.ShippingLineAddress1 = IIf(IsDBNull(dR("ShippingLineAddress1")), Nothing, dR("ShippingLineAddress1"))
                    objJSS.ShippingLineAddress2 = IIf(IsDBNull(dR("ShippingLineAddress2")), Nothing, dR("ShippingLineAddress2"))
                    objJSS.ShippingLineAddress3 = IIf(IsDBNull(dR("ShippingLineAddress3")), Nothing, dR("ShippingLineAddress3"))
                    objJSS.ShippingLineAddress4 = IIf(IsDBNull(dR("ShippingLineAddress4")), Nothing, dR("ShippingLineAddress4"))
                    objJSS.ShippingLinePostcode = IIf(IsDBNull(dR("ShippingLinePostcode")), Nothing, dR("ShippingLinePostcode"))
                    objJSS.ShippingLineCountryID = IIf(IsDBNull(dR("ShippingLineCountryID")), Nothing, dR("ShippingLineCountryID"))
                    objJSS.ShippingLineLocationID = IIf(IsDBNull(dR("ShippingLineLocationID")), Nothing, dR("ShippingLineLocationID"))
                    objJSS.ShippingLineTelephone = IIf(IsDBNull(dR("ShippingLineTelephone")), Nothing, dR("ShippingLineTelephone"))
                    objJSS.ShippingLineFax = IIf(IsDBNull(dR("ShippingLineFax")), Nothing, dR("ShippingLineFax"))
                    objJSS.ShippingLineEmail = IIf(IsDBNull(dR("ShippingLineEmail")), Nothing, dR("ShippingLineEmail"))
                    ' The ShippingCon block repeats the ShippingLine block's layout. Each field is
                    ' still read under its own ShippingCon-prefixed name, so the blocks cannot
                    ' share code without changing every column string.
                    objJSS.ShippingConID = IIf(IsDBNull(dR("ShippingConID")), Nothing, dR("ShippingConID"))
                    objJSS.ShippingCon = IIf(IsDBNull(dR("ShippingCon")), Nothing, dR("ShippingCon"))
                    objJSS.ShippingConContact = IIf(IsDBNull(dR("ShippingConContact")), Nothing, dR("ShippingConContact"))
                    objJSS.ShippingConAddress1 = IIf(IsDBNull(dR("ShippingConAddress1")), Nothing, dR("ShippingConAddress1"))
                    objJSS.ShippingConAddress2 = IIf(IsDBNull(dR("ShippingConAddress2")), Nothing, dR("ShippingConAddress2"))
                    objJSS.ShippingConAddress3 = IIf(IsDBNull(dR("ShippingConAddress3")), Nothing, dR("ShippingConAddress3"))
                    objJSS.ShippingConAddress4 = IIf(IsDBNull(dR("ShippingConAddress4")), Nothing, dR("ShippingConAddress4"))
                    objJSS.ShippingConPostcode = IIf(IsDBNull(dR("ShippingConPostcode")), Nothing, dR("ShippingConPostcode"))
                    objJSS.ShippingConCountryID = IIf(IsDBNull(dR("ShippingConCountryID")), Nothing, dR("ShippingConCountryID"))
                    objJSS.ShippingConLocationID = IIf(IsDBNull(dR("ShippingConLocationID")), Nothing, dR("ShippingConLocationID"))
                    objJSS.ShippingConTelephone = IIf(IsDBNull(dR("ShippingConTelephone")), Nothing, dR("ShippingConTelephone"))
                    objJSS.ShippingConFax = IIf(IsDBNull(dR("ShippingConFax")), Nothing, dR("ShippingConFax"))
                    objJSS.ShippingConEmail = IIf(IsDBNull(dR("ShippingConEmail")), Nothing, dR("ShippingConEmail"))

                    ' These column names are spelled as the table spells them, with "Dest"
                    ' sometimes in the middle and sometimes at the end. Changing one to match its
                    ' neighbours breaks the lookup for every row.
                    objJSS.ShippingAgentDestID = IIf(IsDBNull(dR("ShippingAgentDestID")), Nothing, dR("ShippingAgentDestID"))
                    ' In this block only the ID, the name, the contact and the three communication
                    ' columns put "Dest" after the role word. The address, postcode, country and
                    ' location columns put "Dest" before it.
                    objJSS.ShippingAgentDest = IIf(IsDBNull(dR("ShippingAgentDest")), Nothing, dR("ShippingAgentDest"))
                    objJSS.ShippingContactDest = IIf(IsDBNull(dR("ShippingContactDest")), Nothing, dR("ShippingContactDest"))
                    objJSS.ShippingDestAddress1 = IIf(IsDBNull(dR("ShippingDestAddress1")), Nothing, dR("ShippingDestAddress1"))
                    objJSS.ShippingDestAddress2 = IIf(IsDBNull(dR("ShippingDestAddress2")), Nothing, dR("ShippingDestAddress2"))
                    objJSS.ShippingDestAddress3 = IIf(IsDBNull(dR("ShippingDestAddress3")), Nothing, dR("ShippingDestAddress3"))
                    objJSS.ShippingDestAddress4 = IIf(IsDBNull(dR("ShippingDestAddress4")), Nothing, dR("ShippingDestAddress4"))
                    objJSS.ShippingDestPostcode = IIf(IsDBNull(dR("ShippingDestPostcode")), Nothing, dR("ShippingDestPostcode"))
                    objJSS.ShippingDestCountryID = IIf(IsDBNull(dR("ShippingDestCountryID")), Nothing, dR("ShippingDestCountryID"))
                    objJSS.ShippingDestLocationID = IIf(IsDBNull(dR("ShippingDestLocationID")), Nothing, dR("ShippingDestLocationID"))
                    objJSS.ShippingTelephoneDest = IIf(IsDBNull(dR("ShippingTelephoneDest")), Nothing, dR("ShippingTelephoneDest"))
                    objJSS.ShippingFaxDest = IIf(IsDBNull(dR("ShippingFaxDest")), Nothing, dR("ShippingFaxDest"))
                    objJSS.ShippingEmailDest = IIf(IsDBNull(dR("ShippingEmailDest")), Nothing, dR("ShippingEmailDest"))

                    ' From here on, the columns describe how the shipment moves. Each one is
                    ' copied on its own, and none of them is derived from another.
                    objJSS.ShippingType = IIf(IsDBNull(dR("ShippingType")), Nothing, dR("ShippingType"))
                    objJSS.VesselNo = IIf(IsDBNull(dR("VesselNo")), Nothing, dR("VesselNo"))
                    objJSS.Vessel = IIf(IsDBNull(dR("Vessel")), Nothing, dR("Vessel"))
                    objJSS.VesselVoyageNo = IIf(IsDBNull(dR("VesselVoyageNo")), Nothing, dR("VesselVoyageNo"))
                    objJSS.BookingRef = IIf(IsDBNull(dR("BookingRef")), Nothing, dR("BookingRef"))
                    objJSS.ACNID = IIf(IsDBNull(dR("ACNID")), Nothing, dR("ACNID"))
                    objJSS.BillOfLading = IIf(IsDBNull(dR("BillOfLading")), Nothing, dR("BillOfLading"))
                    ' LoadingDate and the estimated dates below are copied separately. No ordering
                    ' between departure and arrival dates is checked here.
                    objJSS.LoadingDate = IIf(IsDBNull(dR("LoadingDate")), Nothing, dR("LoadingDate"))
                    objJSS.PortDepartureCode = IIf(IsDBNull(dR("PortDepartureCode")), Nothing, dR("PortDepartureCode"))
                    objJSS.PortDeparture = IIf(IsDBNull(dR("PortDeparture")), Nothing, dR("PortDeparture"))
                    objJSS.PortArrivalCode = IIf(IsDBNull(dR("PortArrivalCode")), Nothing, dR("PortArrivalCode"))
                    objJSS.PortArrival = IIf(IsDBNull(dR("PortArrival")), Nothing, dR("PortArrival"))
                    objJSS.PortDischargeCode = IIf(IsDBNull(dR("PortDischargeCode")), Nothing, dR("PortDischargeCode"))
                    objJSS.PortDischarge = IIf(IsDBNull(dR("PortDischarge")), Nothing, dR("PortDischarge"))
                    ' EstDateDepart and EstDateArrival are estimates held in their own columns.
                    ' ActualArrivalDate further down comes from a different column and does not
                    ' replace them.
                    objJSS.EstDateDepart = IIf(IsDBNull(dR("EstDateDepart")), Nothing, dR("EstDateDepart"))
                    objJSS.EstDateArrival = IIf(IsDBNull(dR("EstDateArrival")), Nothing, dR("EstDateArrival"))
                    ' Each unit pair (Ft/M here, and plain/LBS for the weights below) is read from
                    ' two separate columns. No conversion between them happens in this method, so
                    ' a row with only one of the pair filled keeps the other as its null default.
                    objJSS.NetVolumeFt = IIf(IsDBNull(dR("NetVolumeFt")), Nothing, dR("NetVolumeFt"))
                    ' Both volume units come straight from the table. For example, a row with
                    ' NetVolumeFt 100 and NetVolumeM null leaves the metre field at its null
                    ' default and does not work out roughly 2.83.
                    objJSS.NetVolumeM = IIf(IsDBNull(dR("NetVolumeM")), Nothing, dR("NetVolumeM"))
                    objJSS.GrossVolumeFt = IIf(IsDBNull(dR("GrossVolumeFt")), Nothing, dR("GrossVolumeFt"))
                    objJSS.GrossVolumeM = IIf(IsDBNull(dR("GrossVolumeM")), Nothing, dR("GrossVolumeM"))
                    objJSS.ChargeableVolumeFt = IIf(IsDBNull(dR("ChargeableVolumeFt")), Nothing, dR("ChargeableVolumeFt"))
                    objJSS.ChargeableVolumeM = IIf(IsDBNull(dR("ChargeableVolumeM")), Nothing, dR("ChargeableVolumeM"))
                    ' The weight without a suffix and its LBS partner are independent reads, as
                    ' with the volumes. The same holds for the tare, gross, volumetric and
                    ' chargeable pairs that follow.
                    objJSS.NetWeight = IIf(IsDBNull(dR("NetWeight")), Nothing, dR("NetWeight"))
                    objJSS.NetWeightLBS = IIf(IsDBNull(dR("NetWeightLBS")), Nothing, dR("NetWeightLBS"))
                    objJSS.TareWeight = IIf(IsDBNull(dR("TareWeight")), Nothing, dR("TareWeight"))
                    objJSS.TareWeightLBS = IIf(IsDBNull(dR("TareWeightLBS")), Nothing, dR("TareWeightLBS"))
                    objJSS.GrossWeight = IIf(IsDBNull(dR("GrossWeight")), Nothing, dR("GrossWeight"))
                    objJSS.GrossWeightLBS = IIf(IsDBNull(dR("GrossWeightLBS")), Nothing, dR("GrossWeightLBS"))
                    objJSS.VolumetricWeight = IIf(IsDBNull(dR("VolumetricWeight")), Nothing, dR("VolumetricWeight"))
                    objJSS.VolumetricWeightLBS = IIf(IsDBNull(dR("VolumetricWeightLBS")), Nothing, dR("VolumetricWeightLBS"))
                    objJSS.ChargeableWeight = IIf(IsDBNull(dR("ChargeableWeight")), Nothing, dR("ChargeableWeight"))
                    objJSS.ChargeableWeightLBS = IIf(IsDBNull(dR("ChargeableWeightLBS")), Nothing, dR("ChargeableWeightLBS"))
                    ' The container number, time, seal number, ISO type and mode are five separate
                    ' columns. A row can fill any subset of them.
                    objJSS.ShippingContainerNo = IIf(IsDBNull(dR("ShippingContainerNo")), Nothing, dR("ShippingContainerNo"))
                    objJSS.ShippingContainerTime = IIf(IsDBNull(dR("ShippingContainerTime")), Nothing, dR("ShippingContainerTime"))
                    objJSS.ContainerSealNo = IIf(IsDBNull(dR("ContainerSealNo")), Nothing, dR("ContainerSealNo"))
                    objJSS.ContainerISOType = IIf(IsDBNull(dR("ContainerISOType")), Nothing, dR("ContainerISOType"))
                    objJSS.ContainerMode = IIf(IsDBNull(dR("ContainerMode")), Nothing, dR("ContainerMode"))

                    ' GroupageNo and the bill numbers below are copied as the table holds them.
                    ' This method does not check them for format or uniqueness.
                    objJSS.GroupageNo = IIf(IsDBNull(dR("GroupageNo")), Nothing, dR("GroupageNo"))
                    ' The three agent dates are read independently. A later step being set does
                    ' not imply that an earlier one is.
                    objJSS.AgentFaxedDate = IIf(IsDBNull(dR("AgentFaxedDate")), Nothing, dR("AgentFaxedDate"))
                    objJSS.AgentInstructedDate = IIf(IsDBNull(dR("AgentInstructedDate")), Nothing, dR("AgentInstructedDate"))
                    objJSS.AgentCourieredDate = IIf(IsDBNull(dR("AgentCourieredDate")), Nothing, dR("AgentCourieredDate"))
                    objJSS.NumberPieces = IIf(IsDBNull(dR("NumberPieces")), Nothing, dR("NumberPieces"))
                    objJSS.NumberCases = IIf(IsDBNull(dR("NumberCases")), Nothing, dR("NumberCases"))
                    objJSS.PackUnits = IIf(IsDBNull(dR("PackUnits")), Nothing, dR("PackUnits"))
                    ' The house, master house and ocean bill numbers each come from their own
                    ' column, and none of them falls back to another when null.
                    objJSS.HouseBillNo = IIf(IsDBNull(dR("HouseBillNo")), Nothing, dR("HouseBillNo"))
                    objJSS.MasterHouseBillNo = IIf(IsDBNull(dR("MasterHouseBillNo")), Nothing, dR("MasterHouseBillNo"))
                    objJSS.OceanBillNo = IIf(IsDBNull(dR("OceanBillNo")), Nothing, dR("OceanBillNo"))
                    objJSS.MAWBNo = IIf(IsDBNull(dR("MAWBNo")), Nothing, dR("MAWBNo"))

                    ' HAWBNo is read separately from MAWBNo just above. Nothing here ties the two
                    ' numbers together.
                    objJSS.HAWBNo = IIf(IsDBNull(dR("HAWBNo")), Nothing, dR("HAWBNo"))
                    ' C3FormSent, Duty and the cleared fields that follow are independent. A
                    ' cleared date can be present while C3FormSent is null.
                    objJSS.C3FormSent = IIf(IsDBNull(dR("C3FormSent")), Nothing, dR("C3FormSent"))
                    objJSS.Duty = IIf(IsDBNull(dR("Duty")), Nothing, dR("Duty"))
                    objJSS.ClearedDate = IIf(IsDBNull(dR("ClearedDate")), Nothing, dR("ClearedDate"))
                    objJSS.ClearedReferenceNo = IIf(IsDBNull(dR("ClearedReferenceNo")), Nothing, dR("ClearedReferenceNo"))
                    objJSS.DutyInvoiceTo = IIf(IsDBNull(dR("DutyInvoiceTo")), Nothing, dR("DutyInvoiceTo"))
                    ' InsuredValue is copied without any currency or range handling. Whatever
                    ' number the column holds ends up in the record.
                    objJSS.InsuredValue = IIf(IsDBNull(dR("InsuredValue")), Nothing, dR("InsuredValue"))
                    objJSS.DeliveryToStoreDate = IIf(IsDBNull(dR("DeliveryToStoreDate")), Nothing, dR("DeliveryToStoreDate"))
                    objJSS.DeliveryToClientDate = IIf(IsDBNull(dR("DeliveryToClientDate")), Nothing, dR("DeliveryToClientDate"))

                    ' Each quarantine column is read on its own. Setting one of them implies
                    ' nothing about the others or about QuarantineClearedDate.
                    objJSS.QuarantineFumigation = IIf(IsDBNull(dR("QuarantineFumigation")), Nothing, dR("QuarantineFumigation"))
                    objJSS.QuarantinePerishable = IIf(IsDBNull(dR("QuarantinePerishable")), Nothing, dR("QuarantinePerishable"))
                    objJSS.QuarantineFlammable = IIf(IsDBNull(dR("QuarantineFlammable")), Nothing, dR("QuarantineFlammable"))
                    objJSS.QuarantinePersonalEffects = IIf(IsDBNull(dR("QuarantinePersonalEffects")), Nothing, dR("QuarantinePersonalEffects"))
                    objJSS.QuarantineHazardous = IIf(IsDBNull(dR("QuarantineHazardous")), Nothing, dR("QuarantineHazardous"))
                    objJSS.QuarantineTimber = IIf(IsDBNull(dR("QuarantineTimber")), Nothing, dR("QuarantineTimber"))
                    objJSS.QuarantineClearedDate = IIf(IsDBNull(dR("QuarantineClearedDate")), Nothing, dR("QuarantineClearedDate"))

                    ' The two airwaybill prepaid columns are read independently. Nothing here adds
                    ' them together or checks them against IATARate.
                    objJSS.AirwaybillPrepaidWT = IIf(IsDBNull(dR("AirwaybillPrepaidWT")), Nothing, dR("AirwaybillPrepaidWT"))
                    objJSS.AirwaybillPrepaidOther = IIf(IsDBNull(dR("AirwaybillPrepaidOther")), Nothing, dR("AirwaybillPrepaidOther"))
                    objJSS.CustomsRegNo = IIf(IsDBNull(dR("CustomsRegNo")), Nothing, dR("CustomsRegNo"))
                    objJSS.AirwaybillNotes1 = IIf(IsDBNull(dR("AirwaybillNotes1")), Nothing, dR("AirwaybillNotes1"))
                    objJSS.AirwaybillNotes2 = IIf(IsDBNull(dR("AirwaybillNotes2")), Nothing, dR("AirwaybillNotes2"))
                    objJSS.IATARate = IIf(IsDBNull(dR("IATARate")), Nothing, dR("IATARate"))

                    ' The passport columns are copied into every record in the same way as the
                    ' rest. Any code that holds this list also holds these values for every job.
                    objJSS.ClientPassportNumber = IIf(IsDBNull(dR("ClientPassportNumber")), Nothing, dR("ClientPassportNumber"))
                    objJSS.ClientPassportCode = IIf(IsDBNull(dR("ClientPassportCode")), Nothing, dR("ClientPassportCode"))
                    objJSS.ClientPassportAuthority = IIf(IsDBNull(dR("ClientPassportAuthority")), Nothing, dR("ClientPassportAuthority"))
                    objJSS.ClientPassportNationality = IIf(IsDBNull(dR("ClientPassportNationality")), Nothing, dR("ClientPassportNationality"))
                    objJSS.ClientPassportFirstnames = IIf(IsDBNull(dR("ClientPassportFirstnames")), Nothing, dR("ClientPassportFirstnames"))
                    objJSS.ClientPassportSurname = IIf(IsDBNull(dR("ClientPassportSurname")), Nothing, dR("ClientPassportSurname"))
                    ' The date of birth and the issue and expiry dates are copied without
                    ' comparison. An expiry earlier than the issue date passes through unchanged.
                    objJSS.ClientPassportDateOfBirth = IIf(IsDBNull(dR("ClientPassportDateOfBirth")), Nothing, dR("ClientPassportDateOfBirth"))
                    objJSS.ClientPassportPlaceOfBirth = IIf(IsDBNull(dR("ClientPassportPlaceOfBirth")), Nothing, dR("ClientPassportPlaceOfBirth"))
                    objJSS.ClientPassportIssueDate = IIf(IsDBNull(dR("ClientPassportIssueDate")), Nothing, dR("ClientPassportIssueDate"))
                    objJSS.ClientPassportExpiryDate = IIf(IsDBNull(dR("ClientPassportExpiryDate")), Nothing, dR("ClientPassportExpiryDate"))

                    ' ActualArrivalDate and the milestone dates after it are separate columns. No
                    ' step here orders them or fills one from another.
                    objJSS.ActualArrivalDate = IIf(IsDBNull(dR("ActualArrivalDate")), Nothing, dR("ActualArrivalDate"))
                    objJSS.ContainerClearedToWarehouseDate = IIf(IsDBNull(dR("ContainerClearedToWarehouseDate")), Nothing, dR("ContainerClearedToWarehouseDate"))
                    objJSS.DeliveryDateOffered = IIf(IsDBNull(dR("DeliveryDateOffered")), Nothing, dR("DeliveryDateOffered"))
                    objJSS.DeliveryDateAgreed = IIf(IsDBNull(dR("DeliveryDateAgreed")), Nothing, dR("DeliveryDateAgreed"))
                    ' The received flag and its date are two columns. A row can set one and leave
                    ' the other null, and this method keeps them exactly as found. The same is
                    ' true of ShipmentMovedToStore below.
                    objJSS.CustomsFormReceived = IIf(IsDBNull(dR("CustomsFormReceived")), Nothing, dR("CustomsFormReceived"))
                    objJSS.CustomsFormReceivedDate = IIf(IsDBNull(dR("CustomsFormReceivedDate")), Nothing, dR("CustomsFormReceivedDate"))
                    objJSS.ShipmentMovedToStore = IIf(IsDBNull(dR("ShipmentMovedToStore")), Nothing, dR("ShipmentMovedToStore"))
                    objJSS.ShipmentMovedToStoreDate = IIf(IsDBNull(dR("ShipmentMovedToStoreDate")), Nothing, dR("ShipmentMovedToStoreDate"))
                    objJSS.NESCertificateNumber = IIf(IsDBNull(dR("NESCertificateNumber")), Nothing, dR("NESCertificateNumber"))
                    objJSS.FlightTransferDate = IIf(IsDBNull(dR("FlightTransferDate")), Nothing, dR("FlightTransferDate"))
                    objJSS.FlightTransferNo = IIf(IsDBNull(dR("FlightTransferNo")), Nothing, dR("FlightTransferNo"))
                    objJSS.CustomsExceptions = IIf(IsDBNull(dR("CustomsExceptions")), Nothing, dR("CustomsExceptions"))
                    ' OriginDeliveryToStoreDate is a separate column from DeliveryToStoreDate
                    ' above. The two are never merged.
                    objJSS.OriginDeliveryToStoreDate = IIf(IsDBNull(dR("OriginDeliveryToStoreDate")), Nothing, dR("OriginDeliveryToStoreDate"))
                    objJSS.OriginCutOffDate = IIf(IsDBNull(dR("OriginCutOffDate")), Nothing, dR("OriginCutOffDate"))
                    ' The row read ends at this column. Any other column the server table holds is
                    ' never read, so a new server column has no effect until a line is added here.
                    objJSS.ArrivalAtTerminalDate = IIf(IsDBNull(dR("ArrivalAtTerminalDate")), Nothing, dR("ArrivalAtTerminalDate"))
                    ' A record is added only after every column has been assigned, so the list
                    ' never holds a half-filled record.
                    lstJUOS.Add(objJSS)
                Next
                ' One record is added per row, so the count matches the table. For example, 3 rows
                ' give 3 records. SynchronizeJob calls this method before and after its uploads.
                ' Each call builds a new list from a fresh read, so the second call sees jobs
                ' uploaded in between.
                Return lstJUOS
            Else
                ' This branch covers both a Nothing table and a table with zero rows.
                Return Nothing
            End If
        Catch ex As Exception
            ' The caller gets the exception, so a failed read, column lookup or conversion is not
            ' taken for an empty table, which would have every local job sent again.
            Throw
        End Try
    End Function

End Class
