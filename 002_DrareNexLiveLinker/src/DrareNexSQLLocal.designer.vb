Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Reflection

' LINQ to SQL classes of the DrareNexSQL database: the tables, the view and the procedures that LinqToSqlLocal uses.
<Global.System.Data.Linq.Mapping.DatabaseAttribute(Name:="DrareNexSQL")>  _
Partial Public Class DrareNexSQLLocalDataContext
    Inherits System.Data.Linq.DataContext

    Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New AttributeMappingSource()

    Public Sub New(ByVal connection As String)
        MyBase.New(connection, mappingSource)
    End Sub

    Public ReadOnly Property qryJobDetailsFulls() As System.Data.Linq.Table(Of qryJobDetailsFull)
        Get
            Return Me.GetTable(Of qryJobDetailsFull)
        End Get
    End Property

    Public ReadOnly Property tblCompanies() As System.Data.Linq.Table(Of tblCompany)
        Get
            Return Me.GetTable(Of tblCompany)
        End Get
    End Property

    Public ReadOnly Property tblAgents() As System.Data.Linq.Table(Of tblAgent)
        Get
            Return Me.GetTable(Of tblAgent)
        End Get
    End Property

    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.usp_InserttblJob")>  _
    Public Function usp_InserttblJob(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="JobTypeID", DbType:="Int")> ByVal JobTypeID As System.Nullable(Of Integer), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="JobRefID", DbType:="NVarChar(MAX)")> ByVal JobRefID As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ClientID", DbType:="Int")> ByVal ClientID As System.Nullable(Of Integer), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="EntryDate", DbType:="DateTime")> ByVal EntryDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SpecialInstructions", DbType:="NVarChar(MAX)")> ByVal SpecialInstructions As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Equipment", DbType:="NVarChar(MAX)")> ByVal Equipment As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="JobCube", DbType:="NVarChar(MAX)")> ByVal JobCube As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CompanyName", DbType:="NVarChar(MAX)")> ByVal CompanyName As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Title", DbType:="NVarChar(MAX)")> ByVal Title As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Firstname", DbType:="NVarChar(MAX)")> ByVal Firstname As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Surname", DbType:="NVarChar(MAX)")> ByVal Surname As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Position", DbType:="NVarChar(MAX)")> ByVal Position As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Address1", DbType:="NVarChar(MAX)")> ByVal Address1 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Address2", DbType:="NVarChar(MAX)")> ByVal Address2 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Address3", DbType:="NVarChar(MAX)")> ByVal Address3 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Address4", DbType:="NVarChar(MAX)")> ByVal Address4 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Postcode", DbType:="NVarChar(MAX)")> ByVal Postcode As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CountryID", DbType:="Int")> ByVal CountryID As System.Nullable(Of Integer), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Zone", DbType:="NVarChar(MAX)")> ByVal Zone As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Telephone", DbType:="NVarChar(MAX)")> ByVal Telephone As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Mobile", DbType:="NVarChar(MAX)")> ByVal Mobile As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Fax", DbType:="NVarChar(MAX)")> ByVal Fax As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Email", DbType:="NVarChar(MAX)")> ByVal Email As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DirectionNotes", DbType:="NVarChar(MAX)")> ByVal DirectionNotes As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="BuildingType", DbType:="NVarChar(MAX)")> ByVal BuildingType As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Access", DbType:="NVarChar(MAX)")> ByVal Access As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Parking", DbType:="NVarChar(MAX)")> ByVal Parking As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DCompanyName", DbType:="NVarChar(MAX)")> ByVal DCompanyName As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DTitle", DbType:="NVarChar(MAX)")> ByVal DTitle As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DFirstname", DbType:="NVarChar(MAX)")> ByVal DFirstname As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DSurname", DbType:="NVarChar(MAX)")> ByVal DSurname As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DPosition", DbType:="NVarChar(MAX)")> ByVal DPosition As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DAddress1", DbType:="NVarChar(MAX)")> ByVal DAddress1 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DAddress2", DbType:="NVarChar(MAX)")> ByVal DAddress2 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DAddress3", DbType:="NVarChar(MAX)")> ByVal DAddress3 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DAddress4", DbType:="NVarChar(MAX)")> ByVal DAddress4 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DPostcode", DbType:="NVarChar(MAX)")> ByVal DPostcode As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DCountryID", DbType:="Int")> ByVal DCountryID As System.Nullable(Of Integer), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DZone", DbType:="NVarChar(MAX)")> ByVal DZone As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DTelephone", DbType:="NVarChar(MAX)")> ByVal DTelephone As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DMobile", DbType:="NVarChar(MAX)")> ByVal DMobile As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DFax", DbType:="NVarChar(MAX)")> ByVal DFax As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DEmail", DbType:="NVarChar(MAX)")> ByVal DEmail As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DDirectionNotes", DbType:="NVarChar(MAX)")> ByVal DDirectionNotes As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DBuildingType", DbType:="NVarChar(MAX)")> ByVal DBuildingType As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DAccess", DbType:="NVarChar(MAX)")> ByVal DAccess As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DParking", DbType:="NVarChar(MAX)")> ByVal DParking As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Terms", DbType:="NVarChar(MAX)")> ByVal Terms As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingAgentID", DbType:="Int")> ByVal ShippingAgentID As System.Nullable(Of Integer), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingAgent", DbType:="NVarChar(MAX)")> ByVal ShippingAgent As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingContact", DbType:="NVarChar(MAX)")> ByVal ShippingContact As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingAddress1", DbType:="NVarChar(MAX)")> ByVal ShippingAddress1 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingAddress2", DbType:="NVarChar(MAX)")> ByVal ShippingAddress2 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingAddress3", DbType:="NVarChar(MAX)")> ByVal ShippingAddress3 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingAddress4", DbType:="NVarChar(MAX)")> ByVal ShippingAddress4 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingPostcode", DbType:="NVarChar(MAX)")> ByVal ShippingPostcode As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingCountryID", DbType:="Int")> ByVal ShippingCountryID As System.Nullable(Of Integer), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingLocationID", DbType:="NVarChar(MAX)")> ByVal ShippingLocationID As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingTelephone", DbType:="NVarChar(MAX)")> ByVal ShippingTelephone As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingFax", DbType:="NVarChar(MAX)")> ByVal ShippingFax As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingEmail", DbType:="NVarChar(MAX)")> ByVal ShippingEmail As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingLineID", DbType:="Int")> ByVal ShippingLineID As System.Nullable(Of Integer), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingLine", DbType:="NVarChar(MAX)")> ByVal ShippingLine As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingLineContact", DbType:="NVarChar(MAX)")> ByVal ShippingLineContact As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingLineAddress1", DbType:="NVarChar(MAX)")> ByVal ShippingLineAddress1 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingLineAddress2", DbType:="NVarChar(MAX)")> ByVal ShippingLineAddress2 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingLineAddress3", DbType:="NVarChar(MAX)")> ByVal ShippingLineAddress3 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingLineAddress4", DbType:="NVarChar(MAX)")> ByVal ShippingLineAddress4 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingLinePostcode", DbType:="NVarChar(MAX)")> ByVal ShippingLinePostcode As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingLineCountryID", DbType:="Int")> ByVal ShippingLineCountryID As System.Nullable(Of Integer), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingLineLocationID", DbType:="NVarChar(MAX)")> ByVal ShippingLineLocationID As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingLineTelephone", DbType:="NVarChar(MAX)")> ByVal ShippingLineTelephone As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingLineFax", DbType:="NVarChar(MAX)")> ByVal ShippingLineFax As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingLineEmail", DbType:="NVarChar(MAX)")> ByVal ShippingLineEmail As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingConID", DbType:="Int")> ByVal ShippingConID As System.Nullable(Of Integer), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingCon", DbType:="NVarChar(MAX)")> ByVal ShippingCon As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingConContact", DbType:="NVarChar(MAX)")> ByVal ShippingConContact As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingConAddress1", DbType:="NVarChar(MAX)")> ByVal ShippingConAddress1 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingConAddress2", DbType:="NVarChar(MAX)")> ByVal ShippingConAddress2 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingConAddress3", DbType:="NVarChar(MAX)")> ByVal ShippingConAddress3 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingConAddress4", DbType:="NVarChar(MAX)")> ByVal ShippingConAddress4 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingConPostcode", DbType:="NVarChar(MAX)")> ByVal ShippingConPostcode As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingConCountryID", DbType:="Int")> ByVal ShippingConCountryID As System.Nullable(Of Integer), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingConLocationID", DbType:="NVarChar(MAX)")> ByVal ShippingConLocationID As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingConTelephone", DbType:="NVarChar(MAX)")> ByVal ShippingConTelephone As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingConFax", DbType:="NVarChar(MAX)")> ByVal ShippingConFax As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingConEmail", DbType:="NVarChar(MAX)")> ByVal ShippingConEmail As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingAgentDestID", DbType:="Int")> ByVal ShippingAgentDestID As System.Nullable(Of Integer), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingAgentDest", DbType:="NVarChar(MAX)")> ByVal ShippingAgentDest As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingContactDest", DbType:="NVarChar(MAX)")> ByVal ShippingContactDest As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingDestAddress1", DbType:="NVarChar(MAX)")> ByVal ShippingDestAddress1 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingDestAddress2", DbType:="NVarChar(MAX)")> ByVal ShippingDestAddress2 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingDestAddress3", DbType:="NVarChar(MAX)")> ByVal ShippingDestAddress3 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingDestAddress4", DbType:="NVarChar(MAX)")> ByVal ShippingDestAddress4 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingDestPostcode", DbType:="NVarChar(MAX)")> ByVal ShippingDestPostcode As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingDestCountryID", DbType:="Int")> ByVal ShippingDestCountryID As System.Nullable(Of Integer), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingDestLocationID", DbType:="NVarChar(MAX)")> ByVal ShippingDestLocationID As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingTelephoneDest", DbType:="NVarChar(MAX)")> ByVal ShippingTelephoneDest As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingFaxDest", DbType:="NVarChar(MAX)")> ByVal ShippingFaxDest As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingEmailDest", DbType:="NVarChar(MAX)")> ByVal ShippingEmailDest As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingType", DbType:="NVarChar(MAX)")> ByVal ShippingType As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="VesselNo", DbType:="NVarChar(MAX)")> ByVal VesselNo As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Vessel", DbType:="NVarChar(MAX)")> ByVal Vessel As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="VesselVoyageNo", DbType:="NVarChar(MAX)")> ByVal VesselVoyageNo As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="BookingRef", DbType:="NVarChar(MAX)")> ByVal BookingRef As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ACNID", DbType:="NVarChar(MAX)")> ByVal ACNID As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="BillOfLading", DbType:="NVarChar(MAX)")> ByVal BillOfLading As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="LoadingDate", DbType:="DateTime")> ByVal LoadingDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="PortDepartureCode", DbType:="NVarChar(MAX)")> ByVal PortDepartureCode As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="PortDeparture", DbType:="NVarChar(MAX)")> ByVal PortDeparture As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="PortArrivalCode", DbType:="NVarChar(MAX)")> ByVal PortArrivalCode As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="PortArrival", DbType:="NVarChar(MAX)")> ByVal PortArrival As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="PortDischargeCode", DbType:="NVarChar(MAX)")> ByVal PortDischargeCode As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="PortDischarge", DbType:="NVarChar(MAX)")> ByVal PortDischarge As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="EstDateDepart", DbType:="DateTime")> ByVal EstDateDepart As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="EstDateArrival", DbType:="DateTime")> ByVal EstDateArrival As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="NetVolumeFt", DbType:="Decimal(18,4)")> ByVal NetVolumeFt As System.Nullable(Of Decimal), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="NetVolumeM", DbType:="Decimal(18,4)")> ByVal NetVolumeM As System.Nullable(Of Decimal), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="GrossVolumeFt", DbType:="Decimal(18,4)")> ByVal GrossVolumeFt As System.Nullable(Of Decimal), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="GrossVolumeM", DbType:="Decimal(18,4)")> ByVal GrossVolumeM As System.Nullable(Of Decimal), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ChargeableVolumeFt", DbType:="Decimal(18,4)")> ByVal ChargeableVolumeFt As System.Nullable(Of Decimal), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ChargeableVolumeM", DbType:="Decimal(18,4)")> ByVal ChargeableVolumeM As System.Nullable(Of Decimal), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="NetWeight", DbType:="Decimal(18,4)")> ByVal NetWeight As System.Nullable(Of Decimal), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="NetWeightLBS", DbType:="Decimal(18,4)")> ByVal NetWeightLBS As System.Nullable(Of Decimal), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="TareWeight", DbType:="Decimal(18,4)")> ByVal TareWeight As System.Nullable(Of Decimal), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="TareWeightLBS", DbType:="Decimal(18,4)")> ByVal TareWeightLBS As System.Nullable(Of Decimal), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="GrossWeight", DbType:="Decimal(18,4)")> ByVal GrossWeight As System.Nullable(Of Decimal), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="GrossWeightLBS", DbType:="Decimal(18,4)")> ByVal GrossWeightLBS As System.Nullable(Of Decimal), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="VolumetricWeight", DbType:="Decimal(18,4)")> ByVal VolumetricWeight As System.Nullable(Of Decimal), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="VolumetricWeightLBS", DbType:="Decimal(18,4)")> ByVal VolumetricWeightLBS As System.Nullable(Of Decimal), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ChargeableWeight", DbType:="Decimal(18,4)")> ByVal ChargeableWeight As System.Nullable(Of Decimal), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ChargeableWeightLBS", DbType:="Decimal(18,4)")> ByVal ChargeableWeightLBS As System.Nullable(Of Decimal), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingContainerNo", DbType:="NVarChar(MAX)")> ByVal ShippingContainerNo As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingContainerTime", DbType:="DateTime")> ByVal ShippingContainerTime As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ContainerSealNo", DbType:="NVarChar(MAX)")> ByVal ContainerSealNo As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ContainerISOType", DbType:="NVarChar(MAX)")> ByVal ContainerISOType As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ContainerMode", DbType:="NVarChar(MAX)")> ByVal ContainerMode As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="GroupageNo", DbType:="NVarChar(MAX)")> ByVal GroupageNo As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="AgentFaxedDate", DbType:="DateTime")> ByVal AgentFaxedDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="AgentInstructedDate", DbType:="DateTime")> ByVal AgentInstructedDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="AgentCourieredDate", DbType:="DateTime")> ByVal AgentCourieredDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="NumberPieces", DbType:="Int")> ByVal NumberPieces As System.Nullable(Of Integer), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="NumberCases", DbType:="Int")> ByVal NumberCases As System.Nullable(Of Integer), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="PackUnits", DbType:="NVarChar(MAX)")> ByVal PackUnits As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="HouseBillNo", DbType:="NVarChar(MAX)")> ByVal HouseBillNo As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="MasterHouseBillNo", DbType:="NVarChar(MAX)")> ByVal MasterHouseBillNo As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="OceanBillNo", DbType:="NVarChar(MAX)")> ByVal OceanBillNo As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="MAWBNo", DbType:="NVarChar(MAX)")> ByVal MAWBNo As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="HAWBNo", DbType:="NVarChar(MAX)")> ByVal HAWBNo As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="C3FormSent", DbType:="DateTime")> ByVal C3FormSent As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Duty", DbType:="Decimal(18,4)")> ByVal Duty As System.Nullable(Of Decimal), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ClearedDate", DbType:="DateTime")> ByVal ClearedDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ClearedReferenceNo", DbType:="NVarChar(MAX)")> ByVal ClearedReferenceNo As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DutyInvoiceTo", DbType:="NVarChar(MAX)")> ByVal DutyInvoiceTo As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="InsuredValue", DbType:="Decimal(18,4)")> ByVal InsuredValue As System.Nullable(Of Decimal), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DeliveryToStoreDate", DbType:="DateTime")> ByVal DeliveryToStoreDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DeliveryToClientDate", DbType:="DateTime")> ByVal DeliveryToClientDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="QuarantineFumigation", DbType:="Bit")> ByVal QuarantineFumigation As System.Nullable(Of Boolean), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="QuarantinePerishable", DbType:="Bit")> ByVal QuarantinePerishable As System.Nullable(Of Boolean), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="QuarantineFlammable", DbType:="Bit")> ByVal QuarantineFlammable As System.Nullable(Of Boolean), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="QuarantinePersonalEffects", DbType:="Bit")> ByVal QuarantinePersonalEffects As System.Nullable(Of Boolean), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="QuarantineHazardous", DbType:="Bit")> ByVal QuarantineHazardous As System.Nullable(Of Boolean), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="QuarantineTimber", DbType:="Bit")> ByVal QuarantineTimber As System.Nullable(Of Boolean), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="QuarantineClearedDate", DbType:="DateTime")> ByVal QuarantineClearedDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="AirwaybillPrepaidWT", DbType:="Bit")> ByVal AirwaybillPrepaidWT As System.Nullable(Of Boolean), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="AirwaybillPrepaidOther", DbType:="Bit")> ByVal AirwaybillPrepaidOther As System.Nullable(Of Boolean), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CustomsRegNo", DbType:="NVarChar(MAX)")> ByVal CustomsRegNo As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="AirwaybillNotes1", DbType:="NVarChar(MAX)")> ByVal AirwaybillNotes1 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="AirwaybillNotes2", DbType:="NVarChar(MAX)")> ByVal AirwaybillNotes2 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="IATARate", DbType:="NVarChar(MAX)")> ByVal IATARate As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ClientPassportNumber", DbType:="NVarChar(MAX)")> ByVal ClientPassportNumber As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ClientPassportCode", DbType:="NVarChar(MAX)")> ByVal ClientPassportCode As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ClientPassportAuthority", DbType:="NVarChar(MAX)")> ByVal ClientPassportAuthority As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ClientPassportNationality", DbType:="NVarChar(MAX)")> ByVal ClientPassportNationality As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ClientPassportFirstnames", DbType:="NVarChar(MAX)")> ByVal ClientPassportFirstnames As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ClientPassportSurname", DbType:="NVarChar(MAX)")> ByVal ClientPassportSurname As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ClientPassportDateOfBirth", DbType:="DateTime")> ByVal ClientPassportDateOfBirth As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ClientPassportPlaceOfBirth", DbType:="NVarChar(MAX)")> ByVal ClientPassportPlaceOfBirth As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ClientPassportIssueDate", DbType:="DateTime")> ByVal ClientPassportIssueDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ClientPassportExpiryDate", DbType:="DateTime")> ByVal ClientPassportExpiryDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ActualArrivalDate", DbType:="DateTime")> ByVal ActualArrivalDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ContainerClearedToWarehouseDate", DbType:="DateTime")> ByVal ContainerClearedToWarehouseDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DeliveryDateOffered", DbType:="DateTime")> ByVal DeliveryDateOffered As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DeliveryDateAgreed", DbType:="DateTime")> ByVal DeliveryDateAgreed As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CustomsFormReceived", DbType:="Bit")> ByVal CustomsFormReceived As System.Nullable(Of Boolean), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CustomsFormReceivedDate", DbType:="DateTime")> ByVal CustomsFormReceivedDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShipmentMovedToStore", DbType:="Bit")> ByVal ShipmentMovedToStore As System.Nullable(Of Boolean), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShipmentMovedToStoreDate", DbType:="DateTime")> ByVal ShipmentMovedToStoreDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="NESCertificateNumber", DbType:="NVarChar(MAX)")> ByVal NESCertificateNumber As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="FlightTransferDate", DbType:="DateTime")> ByVal FlightTransferDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="FlightTransferNo", DbType:="NVarChar(MAX)")> ByVal FlightTransferNo As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CustomsExceptions", DbType:="NVarChar(MAX)")> ByVal CustomsExceptions As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="OriginDeliveryToStoreDate", DbType:="DateTime")> ByVal OriginDeliveryToStoreDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="OriginCutOffDate", DbType:="DateTime")> ByVal OriginCutOffDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ArrivalAtTerminalDate", DbType:="DateTime")> ByVal ArrivalAtTerminalDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ReturnID", DbType:="Int")> ByRef ReturnID As System.Nullable(Of Integer)) As Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), JobTypeID, JobRefID, ClientID, EntryDate, SpecialInstructions, Equipment, JobCube, CompanyName, Title, Firstname, Surname, Position, Address1, Address2, Address3, Address4, Postcode, CountryID, Zone, Telephone, Mobile, Fax, Email, DirectionNotes, BuildingType, Access, Parking, DCompanyName, DTitle, DFirstname, DSurname, DPosition, DAddress1, DAddress2, DAddress3, DAddress4, DPostcode, DCountryID, DZone, DTelephone, DMobile, DFax, DEmail, DDirectionNotes, DBuildingType, DAccess, DParking, Terms, ShippingAgentID, ShippingAgent, ShippingContact, ShippingAddress1, ShippingAddress2, ShippingAddress3, ShippingAddress4, ShippingPostcode, ShippingCountryID, ShippingLocationID, ShippingTelephone, ShippingFax, ShippingEmail, ShippingLineID, ShippingLine, ShippingLineContact, ShippingLineAddress1, ShippingLineAddress2, ShippingLineAddress3, ShippingLineAddress4, ShippingLinePostcode, ShippingLineCountryID, ShippingLineLocationID, ShippingLineTelephone, ShippingLineFax, ShippingLineEmail, ShippingConID, ShippingCon, ShippingConContact, ShippingConAddress1, ShippingConAddress2, ShippingConAddress3, ShippingConAddress4, ShippingConPostcode, ShippingConCountryID, ShippingConLocationID, ShippingConTelephone, ShippingConFax, ShippingConEmail, ShippingAgentDestID, ShippingAgentDest, ShippingContactDest, ShippingDestAddress1, ShippingDestAddress2, ShippingDestAddress3, ShippingDestAddress4, ShippingDestPostcode, ShippingDestCountryID, ShippingDestLocationID, ShippingTelephoneDest, ShippingFaxDest, ShippingEmailDest, ShippingType, VesselNo, Vessel, VesselVoyageNo, BookingRef, ACNID, BillOfLading, LoadingDate, PortDepartureCode, PortDeparture, PortArrivalCode, PortArrival, PortDischargeCode, PortDischarge, EstDateDepart, EstDateArrival, NetVolumeFt, NetVolumeM, GrossVolumeFt, GrossVolumeM, ChargeableVolumeFt, ChargeableVolumeM, NetWeight, NetWeightLBS, TareWeight, TareWeightLBS, GrossWeight, GrossWeightLBS, VolumetricWeight, VolumetricWeightLBS, ChargeableWeight, ChargeableWeightLBS, ShippingContainerNo, ShippingContainerTime, ContainerSealNo, ContainerISOType, ContainerMode, GroupageNo, AgentFaxedDate, AgentInstructedDate, AgentCourieredDate, NumberPieces, NumberCases, PackUnits, HouseBillNo, MasterHouseBillNo, OceanBillNo, MAWBNo, HAWBNo, C3FormSent, Duty, ClearedDate, ClearedReferenceNo, DutyInvoiceTo, InsuredValue, DeliveryToStoreDate, DeliveryToClientDate, QuarantineFumigation, QuarantinePerishable, QuarantineFlammable, QuarantinePersonalEffects, QuarantineHazardous, QuarantineTimber, QuarantineClearedDate, AirwaybillPrepaidWT, AirwaybillPrepaidOther, CustomsRegNo, AirwaybillNotes1, AirwaybillNotes2, IATARate, ClientPassportNumber, ClientPassportCode, ClientPassportAuthority, ClientPassportNationality, ClientPassportFirstnames, ClientPassportSurname, ClientPassportDateOfBirth, ClientPassportPlaceOfBirth, ClientPassportIssueDate, ClientPassportExpiryDate, ActualArrivalDate, ContainerClearedToWarehouseDate, DeliveryDateOffered, DeliveryDateAgreed, CustomsFormReceived, CustomsFormReceivedDate, ShipmentMovedToStore, ShipmentMovedToStoreDate, NESCertificateNumber, FlightTransferDate, FlightTransferNo, CustomsExceptions, OriginDeliveryToStoreDate, OriginCutOffDate, ArrivalAtTerminalDate, ReturnID)
        ReturnID = CType(result.GetParameterValue(195), System.Nullable(Of Integer))
        Return CType(result.ReturnValue, Integer)
    End Function

    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.usp_UpdatetblJobByOriginAgent")>  _
    Public Function usp_UpdatetblJobByOriginAgent(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="JobID", DbType:="Int")> ByVal JobID As System.Nullable(Of Integer), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="JobTypeID", DbType:="Int")> ByVal JobTypeID As System.Nullable(Of Integer), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="JobRefID", DbType:="NVarChar(MAX)")> ByVal JobRefID As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ClientID", DbType:="Int")> ByVal ClientID As System.Nullable(Of Integer), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="EntryDate", DbType:="DateTime")> ByVal EntryDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SpecialInstructions", DbType:="NVarChar(MAX)")> ByVal SpecialInstructions As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Equipment", DbType:="NVarChar(MAX)")> ByVal Equipment As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="JobCube", DbType:="NVarChar(MAX)")> ByVal JobCube As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CompanyName", DbType:="NVarChar(MAX)")> ByVal CompanyName As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Title", DbType:="NVarChar(MAX)")> ByVal Title As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Firstname", DbType:="NVarChar(MAX)")> ByVal Firstname As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Surname", DbType:="NVarChar(MAX)")> ByVal Surname As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Position", DbType:="NVarChar(MAX)")> ByVal Position As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Address1", DbType:="NVarChar(MAX)")> ByVal Address1 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Address2", DbType:="NVarChar(MAX)")> ByVal Address2 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Address3", DbType:="NVarChar(MAX)")> ByVal Address3 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Address4", DbType:="NVarChar(MAX)")> ByVal Address4 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Postcode", DbType:="NVarChar(MAX)")> ByVal Postcode As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CountryID", DbType:="Int")> ByVal CountryID As System.Nullable(Of Integer), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Zone", DbType:="NVarChar(MAX)")> ByVal Zone As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Telephone", DbType:="NVarChar(MAX)")> ByVal Telephone As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Mobile", DbType:="NVarChar(MAX)")> ByVal Mobile As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Fax", DbType:="NVarChar(MAX)")> ByVal Fax As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Email", DbType:="NVarChar(MAX)")> ByVal Email As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DirectionNotes", DbType:="NVarChar(MAX)")> ByVal DirectionNotes As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="BuildingType", DbType:="NVarChar(MAX)")> ByVal BuildingType As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Access", DbType:="NVarChar(MAX)")> ByVal Access As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Parking", DbType:="NVarChar(MAX)")> ByVal Parking As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DCompanyName", DbType:="NVarChar(MAX)")> ByVal DCompanyName As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DTitle", DbType:="NVarChar(MAX)")> ByVal DTitle As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DFirstname", DbType:="NVarChar(MAX)")> ByVal DFirstname As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DSurname", DbType:="NVarChar(MAX)")> ByVal DSurname As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DPosition", DbType:="NVarChar(MAX)")> ByVal DPosition As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DAddress1", DbType:="NVarChar(MAX)")> ByVal DAddress1 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DAddress2", DbType:="NVarChar(MAX)")> ByVal DAddress2 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DAddress3", DbType:="NVarChar(MAX)")> ByVal DAddress3 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DAddress4", DbType:="NVarChar(MAX)")> ByVal DAddress4 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DPostcode", DbType:="NVarChar(MAX)")> ByVal DPostcode As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DCountryID", DbType:="Int")> ByVal DCountryID As System.Nullable(Of Integer), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DZone", DbType:="NVarChar(MAX)")> ByVal DZone As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DTelephone", DbType:="NVarChar(MAX)")> ByVal DTelephone As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DMobile", DbType:="NVarChar(MAX)")> ByVal DMobile As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DFax", DbType:="NVarChar(MAX)")> ByVal DFax As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DEmail", DbType:="NVarChar(MAX)")> ByVal DEmail As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DDirectionNotes", DbType:="NVarChar(MAX)")> ByVal DDirectionNotes As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DBuildingType", DbType:="NVarChar(MAX)")> ByVal DBuildingType As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DAccess", DbType:="NVarChar(MAX)")> ByVal DAccess As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DParking", DbType:="NVarChar(MAX)")> ByVal DParking As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Terms", DbType:="NVarChar(MAX)")> ByVal Terms As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingAgentID", DbType:="Int")> ByVal ShippingAgentID As System.Nullable(Of Integer), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingAgent", DbType:="NVarChar(MAX)")> ByVal ShippingAgent As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingContact", DbType:="NVarChar(MAX)")> ByVal ShippingContact As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingAddress1", DbType:="NVarChar(MAX)")> ByVal ShippingAddress1 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingAddress2", DbType:="NVarChar(MAX)")> ByVal ShippingAddress2 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingAddress3", DbType:="NVarChar(MAX)")> ByVal ShippingAddress3 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingAddress4", DbType:="NVarChar(MAX)")> ByVal ShippingAddress4 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingPostcode", DbType:="NVarChar(MAX)")> ByVal ShippingPostcode As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingCountryID", DbType:="Int")> ByVal ShippingCountryID As System.Nullable(Of Integer), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingLocationID", DbType:="NVarChar(MAX)")> ByVal ShippingLocationID As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingTelephone", DbType:="NVarChar(MAX)")> ByVal ShippingTelephone As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingFax", DbType:="NVarChar(MAX)")> ByVal ShippingFax As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingEmail", DbType:="NVarChar(MAX)")> ByVal ShippingEmail As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingConID", DbType:="Int")> ByVal ShippingConID As System.Nullable(Of Integer), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingCon", DbType:="NVarChar(MAX)")> ByVal ShippingCon As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingConContact", DbType:="NVarChar(MAX)")> ByVal ShippingConContact As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingConAddress1", DbType:="NVarChar(MAX)")> ByVal ShippingConAddress1 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingConAddress2", DbType:="NVarChar(MAX)")> ByVal ShippingConAddress2 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingConAddress3", DbType:="NVarChar(MAX)")> ByVal ShippingConAddress3 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingConAddress4", DbType:="NVarChar(MAX)")> ByVal ShippingConAddress4 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingConPostcode", DbType:="NVarChar(MAX)")> ByVal ShippingConPostcode As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingConCountryID", DbType:="Int")> ByVal ShippingConCountryID As System.Nullable(Of Integer), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingConLocationID", DbType:="NVarChar(MAX)")> ByVal ShippingConLocationID As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingConTelephone", DbType:="NVarChar(MAX)")> ByVal ShippingConTelephone As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingConFax", DbType:="NVarChar(MAX)")> ByVal ShippingConFax As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingConEmail", DbType:="NVarChar(MAX)")> ByVal ShippingConEmail As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingType", DbType:="NVarChar(MAX)")> ByVal ShippingType As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="NetVolumeFt", DbType:="Decimal(18,4)")> ByVal NetVolumeFt As System.Nullable(Of Decimal), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="NetVolumeM", DbType:="Decimal(18,4)")> ByVal NetVolumeM As System.Nullable(Of Decimal), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="GrossVolumeFt", DbType:="Decimal(18,4)")> ByVal GrossVolumeFt As System.Nullable(Of Decimal), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="GrossVolumeM", DbType:="Decimal(18,4)")> ByVal GrossVolumeM As System.Nullable(Of Decimal), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ChargeableVolumeFt", DbType:="Decimal(18,4)")> ByVal ChargeableVolumeFt As System.Nullable(Of Decimal), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ChargeableVolumeM", DbType:="Decimal(18,4)")> ByVal ChargeableVolumeM As System.Nullable(Of Decimal), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="NetWeight", DbType:="Decimal(18,4)")> ByVal NetWeight As System.Nullable(Of Decimal), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="NetWeightLBS", DbType:="Decimal(18,4)")> ByVal NetWeightLBS As System.Nullable(Of Decimal), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="TareWeight", DbType:="Decimal(18,4)")> ByVal TareWeight As System.Nullable(Of Decimal), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="TareWeightLBS", DbType:="Decimal(18,4)")> ByVal TareWeightLBS As System.Nullable(Of Decimal), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="GrossWeight", DbType:="Decimal(18,4)")> ByVal GrossWeight As System.Nullable(Of Decimal), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="GrossWeightLBS", DbType:="Decimal(18,4)")> ByVal GrossWeightLBS As System.Nullable(Of Decimal), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="VolumetricWeight", DbType:="Decimal(18,4)")> ByVal VolumetricWeight As System.Nullable(Of Decimal), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="VolumetricWeightLBS", DbType:="Decimal(18,4)")> ByVal VolumetricWeightLBS As System.Nullable(Of Decimal), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ChargeableWeight", DbType:="Decimal(18,4)")> ByVal ChargeableWeight As System.Nullable(Of Decimal), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ChargeableWeightLBS", DbType:="Decimal(18,4)")> ByVal ChargeableWeightLBS As System.Nullable(Of Decimal), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="AgentFaxedDate", DbType:="DateTime")> ByVal AgentFaxedDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="AgentInstructedDate", DbType:="DateTime")> ByVal AgentInstructedDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="AgentCourieredDate", DbType:="DateTime")> ByVal AgentCourieredDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="NumberPieces", DbType:="Int")> ByVal NumberPieces As System.Nullable(Of Integer), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="NumberCases", DbType:="Int")> ByVal NumberCases As System.Nullable(Of Integer), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="PackUnits", DbType:="NVarChar(MAX)")> ByVal PackUnits As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="C3FormSent", DbType:="DateTime")> ByVal C3FormSent As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DutyInvoiceTo", DbType:="NVarChar(MAX)")> ByVal DutyInvoiceTo As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="InsuredValue", DbType:="Decimal(18,4)")> ByVal InsuredValue As System.Nullable(Of Decimal), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="QuarantineFumigation", DbType:="Bit")> ByVal QuarantineFumigation As System.Nullable(Of Boolean), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="QuarantinePerishable", DbType:="Bit")> ByVal QuarantinePerishable As System.Nullable(Of Boolean), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="QuarantineFlammable", DbType:="Bit")> ByVal QuarantineFlammable As System.Nullable(Of Boolean), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="QuarantinePersonalEffects", DbType:="Bit")> ByVal QuarantinePersonalEffects As System.Nullable(Of Boolean), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="QuarantineHazardous", DbType:="Bit")> ByVal QuarantineHazardous As System.Nullable(Of Boolean), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="QuarantineTimber", DbType:="Bit")> ByVal QuarantineTimber As System.Nullable(Of Boolean), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ClientPassportNumber", DbType:="NVarChar(MAX)")> ByVal ClientPassportNumber As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ClientPassportCode", DbType:="NVarChar(MAX)")> ByVal ClientPassportCode As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ClientPassportAuthority", DbType:="NVarChar(MAX)")> ByVal ClientPassportAuthority As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ClientPassportNationality", DbType:="NVarChar(MAX)")> ByVal ClientPassportNationality As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ClientPassportFirstnames", DbType:="NVarChar(MAX)")> ByVal ClientPassportFirstnames As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ClientPassportSurname", DbType:="NVarChar(MAX)")> ByVal ClientPassportSurname As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ClientPassportDateOfBirth", DbType:="DateTime")> ByVal ClientPassportDateOfBirth As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ClientPassportPlaceOfBirth", DbType:="NVarChar(MAX)")> ByVal ClientPassportPlaceOfBirth As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ClientPassportIssueDate", DbType:="DateTime")> ByVal ClientPassportIssueDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ClientPassportExpiryDate", DbType:="DateTime")> ByVal ClientPassportExpiryDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CustomsFormReceived", DbType:="Bit")> ByVal CustomsFormReceived As System.Nullable(Of Boolean), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CustomsFormReceivedDate", DbType:="DateTime")> ByVal CustomsFormReceivedDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="OriginDeliveryToStoreDate", DbType:="DateTime")> ByVal OriginDeliveryToStoreDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="OriginCutOffDate", DbType:="DateTime")> ByVal OriginCutOffDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ArrivalAtTerminalDate", DbType:="DateTime")> ByVal ArrivalAtTerminalDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ReturnID", DbType:="Int")> ByRef ReturnID As System.Nullable(Of Integer)) As Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), JobID, JobTypeID, JobRefID, ClientID, EntryDate, SpecialInstructions, Equipment, JobCube, CompanyName, Title, Firstname, Surname, Position, Address1, Address2, Address3, Address4, Postcode, CountryID, Zone, Telephone, Mobile, Fax, Email, DirectionNotes, BuildingType, Access, Parking, DCompanyName, DTitle, DFirstname, DSurname, DPosition, DAddress1, DAddress2, DAddress3, DAddress4, DPostcode, DCountryID, DZone, DTelephone, DMobile, DFax, DEmail, DDirectionNotes, DBuildingType, DAccess, DParking, Terms, ShippingAgentID, ShippingAgent, ShippingContact, ShippingAddress1, ShippingAddress2, ShippingAddress3, ShippingAddress4, ShippingPostcode, ShippingCountryID, ShippingLocationID, ShippingTelephone, ShippingFax, ShippingEmail, ShippingConID, ShippingCon, ShippingConContact, ShippingConAddress1, ShippingConAddress2, ShippingConAddress3, ShippingConAddress4, ShippingConPostcode, ShippingConCountryID, ShippingConLocationID, ShippingConTelephone, ShippingConFax, ShippingConEmail, ShippingType, NetVolumeFt, NetVolumeM, GrossVolumeFt, GrossVolumeM, ChargeableVolumeFt, ChargeableVolumeM, NetWeight, NetWeightLBS, TareWeight, TareWeightLBS, GrossWeight, GrossWeightLBS, VolumetricWeight, VolumetricWeightLBS, ChargeableWeight, ChargeableWeightLBS, AgentFaxedDate, AgentInstructedDate, AgentCourieredDate, NumberPieces, NumberCases, PackUnits, C3FormSent, DutyInvoiceTo, InsuredValue, QuarantineFumigation, QuarantinePerishable, QuarantineFlammable, QuarantinePersonalEffects, QuarantineHazardous, QuarantineTimber, ClientPassportNumber, ClientPassportCode, ClientPassportAuthority, ClientPassportNationality, ClientPassportFirstnames, ClientPassportSurname, ClientPassportDateOfBirth, ClientPassportPlaceOfBirth, ClientPassportIssueDate, ClientPassportExpiryDate, CustomsFormReceived, CustomsFormReceivedDate, OriginDeliveryToStoreDate, OriginCutOffDate, ArrivalAtTerminalDate, ReturnID)
        ReturnID = CType(result.GetParameterValue(122), System.Nullable(Of Integer))
        Return CType(result.ReturnValue, Integer)
    End Function

    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.usp_UpdatetblJobByConsolidatorAgent")>  _
    Public Function usp_UpdatetblJobByConsolidatorAgent(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="JobID", DbType:="Int")> ByVal JobID As System.Nullable(Of Integer), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingLineID", DbType:="Int")> ByVal ShippingLineID As System.Nullable(Of Integer), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingLine", DbType:="NVarChar(MAX)")> ByVal ShippingLine As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingLineContact", DbType:="NVarChar(MAX)")> ByVal ShippingLineContact As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingLineAddress1", DbType:="NVarChar(MAX)")> ByVal ShippingLineAddress1 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingLineAddress2", DbType:="NVarChar(MAX)")> ByVal ShippingLineAddress2 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingLineAddress3", DbType:="NVarChar(MAX)")> ByVal ShippingLineAddress3 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingLineAddress4", DbType:="NVarChar(MAX)")> ByVal ShippingLineAddress4 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingLinePostcode", DbType:="NVarChar(MAX)")> ByVal ShippingLinePostcode As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingLineCountryID", DbType:="Int")> ByVal ShippingLineCountryID As System.Nullable(Of Integer), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingLineLocationID", DbType:="NVarChar(MAX)")> ByVal ShippingLineLocationID As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingLineTelephone", DbType:="NVarChar(MAX)")> ByVal ShippingLineTelephone As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingLineFax", DbType:="NVarChar(MAX)")> ByVal ShippingLineFax As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingLineEmail", DbType:="NVarChar(MAX)")> ByVal ShippingLineEmail As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingAgentDestID", DbType:="Int")> ByVal ShippingAgentDestID As System.Nullable(Of Integer), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingAgentDest", DbType:="NVarChar(MAX)")> ByVal ShippingAgentDest As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingContactDest", DbType:="NVarChar(MAX)")> ByVal ShippingContactDest As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingDestAddress1", DbType:="NVarChar(MAX)")> ByVal ShippingDestAddress1 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingDestAddress2", DbType:="NVarChar(MAX)")> ByVal ShippingDestAddress2 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingDestAddress3", DbType:="NVarChar(MAX)")> ByVal ShippingDestAddress3 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingDestAddress4", DbType:="NVarChar(MAX)")> ByVal ShippingDestAddress4 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingDestPostcode", DbType:="NVarChar(MAX)")> ByVal ShippingDestPostcode As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingDestCountryID", DbType:="Int")> ByVal ShippingDestCountryID As System.Nullable(Of Integer), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingDestLocationID", DbType:="NVarChar(MAX)")> ByVal ShippingDestLocationID As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingTelephoneDest", DbType:="NVarChar(MAX)")> ByVal ShippingTelephoneDest As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingFaxDest", DbType:="NVarChar(MAX)")> ByVal ShippingFaxDest As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingEmailDest", DbType:="NVarChar(MAX)")> ByVal ShippingEmailDest As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="VesselNo", DbType:="NVarChar(MAX)")> ByVal VesselNo As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Vessel", DbType:="NVarChar(MAX)")> ByVal Vessel As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="VesselVoyageNo", DbType:="NVarChar(MAX)")> ByVal VesselVoyageNo As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="BookingRef", DbType:="NVarChar(MAX)")> ByVal BookingRef As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ACNID", DbType:="NVarChar(MAX)")> ByVal ACNID As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="BillOfLading", DbType:="NVarChar(MAX)")> ByVal BillOfLading As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="LoadingDate", DbType:="DateTime")> ByVal LoadingDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="PortDepartureCode", DbType:="NVarChar(MAX)")> ByVal PortDepartureCode As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="PortDeparture", DbType:="NVarChar(MAX)")> ByVal PortDeparture As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="PortArrivalCode", DbType:="NVarChar(MAX)")> ByVal PortArrivalCode As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="PortArrival", DbType:="NVarChar(MAX)")> ByVal PortArrival As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="PortDischargeCode", DbType:="NVarChar(MAX)")> ByVal PortDischargeCode As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="PortDischarge", DbType:="NVarChar(MAX)")> ByVal PortDischarge As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="EstDateDepart", DbType:="DateTime")> ByVal EstDateDepart As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="EstDateArrival", DbType:="DateTime")> ByVal EstDateArrival As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingContainerNo", DbType:="NVarChar(MAX)")> ByVal ShippingContainerNo As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShippingContainerTime", DbType:="DateTime")> ByVal ShippingContainerTime As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ContainerSealNo", DbType:="NVarChar(MAX)")> ByVal ContainerSealNo As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ContainerISOType", DbType:="NVarChar(MAX)")> ByVal ContainerISOType As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ContainerMode", DbType:="NVarChar(MAX)")> ByVal ContainerMode As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="GroupageNo", DbType:="NVarChar(MAX)")> ByVal GroupageNo As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="HouseBillNo", DbType:="NVarChar(MAX)")> ByVal HouseBillNo As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="MasterHouseBillNo", DbType:="NVarChar(MAX)")> ByVal MasterHouseBillNo As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="OceanBillNo", DbType:="NVarChar(MAX)")> ByVal OceanBillNo As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="MAWBNo", DbType:="NVarChar(MAX)")> ByVal MAWBNo As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="HAWBNo", DbType:="NVarChar(MAX)")> ByVal HAWBNo As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="AirwaybillPrepaidWT", DbType:="Bit")> ByVal AirwaybillPrepaidWT As System.Nullable(Of Boolean), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="AirwaybillPrepaidOther", DbType:="Bit")> ByVal AirwaybillPrepaidOther As System.Nullable(Of Boolean), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="AirwaybillNotes1", DbType:="NVarChar(MAX)")> ByVal AirwaybillNotes1 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="AirwaybillNotes2", DbType:="NVarChar(MAX)")> ByVal AirwaybillNotes2 As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="IATARate", DbType:="NVarChar(MAX)")> ByVal IATARate As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="NESCertificateNumber", DbType:="NVarChar(MAX)")> ByVal NESCertificateNumber As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="FlightTransferDate", DbType:="DateTime")> ByVal FlightTransferDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="FlightTransferNo", DbType:="NVarChar(MAX)")> ByVal FlightTransferNo As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ReturnID", DbType:="Int")> ByRef ReturnID As System.Nullable(Of Integer)) As Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), JobID, ShippingLineID, ShippingLine, ShippingLineContact, ShippingLineAddress1, ShippingLineAddress2, ShippingLineAddress3, ShippingLineAddress4, ShippingLinePostcode, ShippingLineCountryID, ShippingLineLocationID, ShippingLineTelephone, ShippingLineFax, ShippingLineEmail, ShippingAgentDestID, ShippingAgentDest, ShippingContactDest, ShippingDestAddress1, ShippingDestAddress2, ShippingDestAddress3, ShippingDestAddress4, ShippingDestPostcode, ShippingDestCountryID, ShippingDestLocationID, ShippingTelephoneDest, ShippingFaxDest, ShippingEmailDest, VesselNo, Vessel, VesselVoyageNo, BookingRef, ACNID, BillOfLading, LoadingDate, PortDepartureCode, PortDeparture, PortArrivalCode, PortArrival, PortDischargeCode, PortDischarge, EstDateDepart, EstDateArrival, ShippingContainerNo, ShippingContainerTime, ContainerSealNo, ContainerISOType, ContainerMode, GroupageNo, HouseBillNo, MasterHouseBillNo, OceanBillNo, MAWBNo, HAWBNo, AirwaybillPrepaidWT, AirwaybillPrepaidOther, AirwaybillNotes1, AirwaybillNotes2, IATARate, NESCertificateNumber, FlightTransferDate, FlightTransferNo, ReturnID)
        ReturnID = CType(result.GetParameterValue(61), System.Nullable(Of Integer))
        Return CType(result.ReturnValue, Integer)
    End Function

    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.usp_UpdatetblJobByDestinationAgent")>  _
    Public Function usp_UpdatetblJobByDestinationAgent(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="JobID", DbType:="Int")> ByVal JobID As System.Nullable(Of Integer), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Duty", DbType:="Decimal(18,4)")> ByVal Duty As System.Nullable(Of Decimal), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ClearedDate", DbType:="DateTime")> ByVal ClearedDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ClearedReferenceNo", DbType:="NVarChar(MAX)")> ByVal ClearedReferenceNo As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DeliveryToStoreDate", DbType:="DateTime")> ByVal DeliveryToStoreDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DeliveryToClientDate", DbType:="DateTime")> ByVal DeliveryToClientDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="QuarantineClearedDate", DbType:="DateTime")> ByVal QuarantineClearedDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CustomsRegNo", DbType:="NVarChar(MAX)")> ByVal CustomsRegNo As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ActualArrivalDate", DbType:="DateTime")> ByVal ActualArrivalDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ContainerClearedToWarehouseDate", DbType:="DateTime")> ByVal ContainerClearedToWarehouseDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DeliveryDateOffered", DbType:="DateTime")> ByVal DeliveryDateOffered As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DeliveryDateAgreed", DbType:="DateTime")> ByVal DeliveryDateAgreed As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShipmentMovedToStore", DbType:="Bit")> ByVal ShipmentMovedToStore As System.Nullable(Of Boolean), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ShipmentMovedToStoreDate", DbType:="DateTime")> ByVal ShipmentMovedToStoreDate As System.Nullable(Of Date), _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CustomsExceptions", DbType:="NVarChar(MAX)")> ByVal CustomsExceptions As String, _
            <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ReturnID", DbType:="Int")> ByRef ReturnID As System.Nullable(Of Integer)) As Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), JobID, Duty, ClearedDate, ClearedReferenceNo, DeliveryToStoreDate, DeliveryToClientDate, QuarantineClearedDate, CustomsRegNo, ActualArrivalDate, ContainerClearedToWarehouseDate, DeliveryDateOffered, DeliveryDateAgreed, ShipmentMovedToStore, ShipmentMovedToStoreDate, CustomsExceptions, ReturnID)
        ReturnID = CType(result.GetParameterValue(15), System.Nullable(Of Integer))
        Return CType(result.ReturnValue, Integer)
    End Function
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.qryJobDetailsFull")>  _
Partial Public Class qryJobDetailsFull
    <Column()> Public JobID As Integer
    <Column()> Public InternetJob As System.Nullable(Of Boolean)
    <Column()> Public MoverIDOrigin As System.Nullable(Of Integer)
    <Column()> Public MoverIDConsolidation As System.Nullable(Of Integer)
    <Column()> Public MoverIDTransit As System.Nullable(Of Integer)
    <Column()> Public MoverIDDestination As System.Nullable(Of Integer)
    <Column()> Public JobTypeID As System.Nullable(Of Integer)
    <Column()> Public JobRefID As String
    <Column()> Public ClientID As System.Nullable(Of Integer)
    <Column()> Public EntryDate As System.Nullable(Of Date)
    <Column()> Public SpecialInstructions As String
    <Column()> Public Equipment As String
    <Column()> Public JobCube As String
    <Column()> Public CompanyName As String
    <Column()> Public Title As String
    <Column()> Public Firstname As String
    <Column()> Public Surname As String
    <Column()> Public Position As String
    <Column()> Public Address1 As String
    <Column()> Public Address2 As String
    <Column()> Public Address3 As String
    <Column()> Public Address4 As String
    <Column()> Public Postcode As String
    <Column()> Public CountryID As System.Nullable(Of Integer)
    <Column()> Public Zone As String
    <Column()> Public Telephone As String
    <Column()> Public Mobile As String
    <Column()> Public Fax As String
    <Column()> Public Email As String
    <Column()> Public DirectionNotes As String
    <Column()> Public BuildingType As String
    <Column()> Public Access As String
    <Column()> Public Parking As String
    <Column()> Public DCompanyName As String
    <Column()> Public DTitle As String
    <Column()> Public DFirstname As String
    <Column()> Public DSurname As String
    <Column()> Public DPosition As String
    <Column()> Public DAddress1 As String
    <Column()> Public DAddress2 As String
    <Column()> Public DAddress3 As String
    <Column()> Public DAddress4 As String
    <Column()> Public DPostcode As String
    <Column()> Public DCountryID As System.Nullable(Of Integer)
    <Column()> Public DZone As String
    <Column()> Public DTelephone As String
    <Column()> Public DMobile As String
    <Column()> Public DFax As String
    <Column()> Public DEmail As String
    <Column()> Public DDirectionNotes As String
    <Column()> Public DBuildingType As String
    <Column()> Public DAccess As String
    <Column()> Public DParking As String
    <Column()> Public Terms As String
    <Column()> Public ShippingAgentID As System.Nullable(Of Integer)
    <Column()> Public ShippingAgent As String
    <Column()> Public ShippingContact As String
    <Column()> Public ShippingAddress1 As String
    <Column()> Public ShippingAddress2 As String
    <Column()> Public ShippingAddress3 As String
    <Column()> Public ShippingAddress4 As String
    <Column()> Public ShippingPostcode As String
    <Column()> Public ShippingCountryID As System.Nullable(Of Integer)
    <Column()> Public ShippingLocationID As String
    <Column()> Public ShippingTelephone As String
    <Column()> Public ShippingFax As String
    <Column()> Public ShippingEmail As String
    <Column()> Public ShippingLineID As System.Nullable(Of Integer)
    <Column()> Public ShippingLine As String
    <Column()> Public ShippingLineContact As String
    <Column()> Public ShippingLineAddress1 As String
    <Column()> Public ShippingLineAddress2 As String
    <Column()> Public ShippingLineAddress3 As String
    <Column()> Public ShippingLineAddress4 As String
    <Column()> Public ShippingLinePostcode As String
    <Column()> Public ShippingLineCountryID As System.Nullable(Of Integer)
    <Column()> Public ShippingLineLocationID As String
    <Column()> Public ShippingLineTelephone As String
    <Column()> Public ShippingLineFax As String
    <Column()> Public ShippingLineEmail As String
    <Column()> Public ShippingConID As System.Nullable(Of Integer)
    <Column()> Public ShippingCon As String
    <Column()> Public ShippingConContact As String
    <Column()> Public ShippingConAddress1 As String
    <Column()> Public ShippingConAddress2 As String
    <Column()> Public ShippingConAddress3 As String
    <Column()> Public ShippingConAddress4 As String
    <Column()> Public ShippingConPostcode As String
    <Column()> Public ShippingConCountryID As System.Nullable(Of Integer)
    <Column()> Public ShippingConLocationID As String
    <Column()> Public ShippingConTelephone As String
    <Column()> Public ShippingConFax As String
    <Column()> Public ShippingConEmail As String
    <Column()> Public ShippingAgentDestID As System.Nullable(Of Integer)
    <Column()> Public ShippingAgentDest As String
    <Column()> Public ShippingContactDest As String
    <Column()> Public ShippingDestAddress1 As String
    <Column()> Public ShippingDestAddress2 As String
    <Column()> Public ShippingDestAddress3 As String
    <Column()> Public ShippingDestAddress4 As String
    <Column()> Public ShippingDestPostcode As String
    <Column()> Public ShippingDestCountryID As System.Nullable(Of Integer)
    <Column()> Public ShippingDestLocationID As String
    <Column()> Public ShippingTelephoneDest As String
    <Column()> Public ShippingFaxDest As String
    <Column()> Public ShippingEmailDest As String
    <Column()> Public ShippingType As String
    <Column()> Public VesselNo As String
    <Column()> Public Vessel As String
    <Column()> Public VesselVoyageNo As String
    <Column()> Public BookingRef As String
    <Column()> Public ACNID As String
    <Column()> Public BillOfLading As String
    <Column()> Public LoadingDate As System.Nullable(Of Date)
    <Column()> Public PortDepartureCode As String
    <Column()> Public PortDeparture As String
    <Column()> Public PortArrivalCode As String
    <Column()> Public PortArrival As String
    <Column()> Public PortDischargeCode As String
    <Column()> Public PortDischarge As String
    <Column()> Public EstDateDepart As System.Nullable(Of Date)
    <Column()> Public EstDateArrival As System.Nullable(Of Date)
    <Column()> Public NetVolumeFt As System.Nullable(Of Decimal)
    <Column()> Public NetVolumeM As System.Nullable(Of Decimal)
    <Column()> Public GrossVolumeFt As System.Nullable(Of Decimal)
    <Column()> Public GrossVolumeM As System.Nullable(Of Decimal)
    <Column()> Public ChargeableVolumeFt As System.Nullable(Of Decimal)
    <Column()> Public ChargeableVolumeM As System.Nullable(Of Decimal)
    <Column()> Public NetWeight As System.Nullable(Of Decimal)
    <Column()> Public NetWeightLBS As System.Nullable(Of Decimal)
    <Column()> Public TareWeight As System.Nullable(Of Decimal)
    <Column()> Public TareWeightLBS As System.Nullable(Of Decimal)
    <Column()> Public GrossWeight As System.Nullable(Of Decimal)
    <Column()> Public GrossWeightLBS As System.Nullable(Of Decimal)
    <Column()> Public VolumetricWeight As System.Nullable(Of Decimal)
    <Column()> Public VolumetricWeightLBS As System.Nullable(Of Decimal)
    <Column()> Public ChargeableWeight As System.Nullable(Of Decimal)
    <Column()> Public ChargeableWeightLBS As System.Nullable(Of Decimal)
    <Column()> Public ShippingContainerNo As String
    <Column()> Public ShippingContainerTime As System.Nullable(Of Date)
    <Column()> Public ContainerSealNo As String
    <Column()> Public ContainerISOType As String
    <Column()> Public ContainerMode As String
    <Column()> Public GroupageNo As String
    <Column()> Public AgentFaxedDate As System.Nullable(Of Date)
    <Column()> Public AgentInstructedDate As System.Nullable(Of Date)
    <Column()> Public AgentCourieredDate As System.Nullable(Of Date)
    <Column()> Public NumberPieces As System.Nullable(Of Integer)
    <Column()> Public NumberCases As System.Nullable(Of Integer)
    <Column()> Public PackUnits As String
    <Column()> Public HouseBillNo As String
    <Column()> Public MasterHouseBillNo As String
    <Column()> Public OceanBillNo As String
    <Column()> Public MAWBNo As String
    <Column()> Public HAWBNo As String
    <Column()> Public C3FormSent As System.Nullable(Of Date)
    <Column()> Public Duty As System.Nullable(Of Decimal)
    <Column()> Public ClearedDate As System.Nullable(Of Date)
    <Column()> Public ClearedReferenceNo As String
    <Column()> Public DutyInvoiceTo As String
    <Column()> Public InsuredValue As System.Nullable(Of Decimal)
    <Column()> Public DeliveryToStoreDate As System.Nullable(Of Date)
    <Column()> Public DeliveryToClientDate As System.Nullable(Of Date)
    <Column()> Public QuarantineFumigation As System.Nullable(Of Boolean)
    <Column()> Public QuarantinePerishable As System.Nullable(Of Boolean)
    <Column()> Public QuarantineFlammable As System.Nullable(Of Boolean)
    <Column()> Public QuarantinePersonalEffects As System.Nullable(Of Boolean)
    <Column()> Public QuarantineHazardous As System.Nullable(Of Boolean)
    <Column()> Public QuarantineTimber As System.Nullable(Of Boolean)
    <Column()> Public QuarantineClearedDate As System.Nullable(Of Date)
    <Column()> Public AirwaybillPrepaidWT As System.Nullable(Of Boolean)
    <Column()> Public AirwaybillPrepaidOther As System.Nullable(Of Boolean)
    <Column()> Public CustomsRegNo As String
    <Column()> Public AirwaybillNotes1 As String
    <Column()> Public AirwaybillNotes2 As String
    <Column()> Public IATARate As String
    <Column()> Public ClientPassportNumber As String
    <Column()> Public ClientPassportCode As String
    <Column()> Public ClientPassportAuthority As String
    <Column()> Public ClientPassportNationality As String
    <Column()> Public ClientPassportFirstnames As String
    <Column()> Public ClientPassportSurname As String
    <Column()> Public ClientPassportDateOfBirth As System.Nullable(Of Date)
    <Column()> Public ClientPassportPlaceOfBirth As String
    <Column()> Public ClientPassportIssueDate As System.Nullable(Of Date)
    <Column()> Public ClientPassportExpiryDate As System.Nullable(Of Date)
    <Column()> Public ActualArrivalDate As System.Nullable(Of Date)
    <Column()> Public ContainerClearedToWarehouseDate As System.Nullable(Of Date)
    <Column()> Public DeliveryDateOffered As System.Nullable(Of Date)
    <Column()> Public DeliveryDateAgreed As System.Nullable(Of Date)
    <Column()> Public CustomsFormReceived As System.Nullable(Of Boolean)
    <Column()> Public CustomsFormReceivedDate As System.Nullable(Of Date)
    <Column()> Public ShipmentMovedToStore As System.Nullable(Of Boolean)
    <Column()> Public ShipmentMovedToStoreDate As System.Nullable(Of Date)
    <Column()> Public NESCertificateNumber As String
    <Column()> Public FlightTransferDate As System.Nullable(Of Date)
    <Column()> Public FlightTransferNo As String
    <Column()> Public CustomsExceptions As String
    <Column()> Public OriginDeliveryToStoreDate As System.Nullable(Of Date)
    <Column()> Public OriginCutOffDate As System.Nullable(Of Date)
    <Column()> Public ArrivalAtTerminalDate As System.Nullable(Of Date)
End Class
