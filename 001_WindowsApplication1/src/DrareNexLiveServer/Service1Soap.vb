' Declares the client-side contract for a SOAP service, so a WCF channel or generated client built
' on this interface turns each method call into a SOAP request and parses the reply.
' ConfigurationName binds the contract to the endpoint entry of that name in the application
' configuration. Enquiry and question calls take a mover company ID plus flat strings and return
' strings, the job ID updates return Booleans, and the job sync calls exchange request and
' response message objects. The interface holds no state and demands no call order of its own.
' Option Strict Off lets the file use late binding and implicit narrowing conversions.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DrareNexLiveServer
    
    ''' <summary>
    ''' Every operation here repeats the same pattern: an action string that must match the
    ''' server's, ReplyAction set to a wildcard so any reply action is accepted, and XmlSerializer
    ''' formatting with SupportFaults on, so SOAP faults from the server surface as fault exceptions
    ''' instead of plain deserialization errors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="DrareNexLiveServer.Service1Soap")>  _
    Public Interface Service1Soap
        
        ''' <summary>
        ''' The result comes back as a single string, so any structure inside it must be parsed by
        ''' the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetEnquiries", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEnquiries(ByVal MoverCompanyID As Integer) As String
        
        ''' <summary>
        ''' Under XmlSerializer formatting the parameter names become the XML element names on the
        ''' wire, so renaming or reordering these parameters changes the message and can break the
        ''' match with the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SubmitEnquiries", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SubmitEnquiries(ByVal MoverCompanyID As Integer, ByVal ClientTitle As String, ByVal ClientFirstname As String, ByVal ClientSurname As String, ByVal ClientAddress1 As String, ByVal ClientAddress2 As String, ByVal ClientAddress3 As String, ByVal ClientAddress4 As String, ByVal ClientPostcode As String, ByVal ClientTelephone As String, ByVal ClientMobile As String, ByVal ClientEmail As String, ByVal ClientDAddress1 As String, ByVal ClientDAddress2 As String, ByVal ClientDAddress3 As String, ByVal ClientDAddress4 As String, ByVal ClientDPostcode As String, ByVal ClientNotes As String) As String
        
        ''' <summary>
        ''' The three Date parameters are value types and cannot be left out: a caller that never
        ''' sets one still sends Date's default value, so the server gets a real date rather than a
        ''' missing field.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SubmitEnquiriesFull", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SubmitEnquiriesFull(ByVal MoverCompanyID As Integer, ByVal ClientCompanyName As String, ByVal ClientTitle As String, ByVal ClientFirstname As String, ByVal ClientSurname As String, ByVal ClientAddress1 As String, ByVal ClientAddress2 As String, ByVal ClientAddress3 As String, ByVal ClientAddress4 As String, ByVal ClientPostcode As String, ByVal ClientTelephone As String, ByVal ClientMobile As String, ByVal ClientFax As String, ByVal ClientEmail As String, ByVal ClientDCompanyName As String, ByVal ClientDTitle As String, ByVal ClientDFirstname As String, ByVal ClientDSurname As String, ByVal ClientDAddress1 As String, ByVal ClientDAddress2 As String, ByVal ClientDAddress3 As String, ByVal ClientDAddress4 As String, ByVal ClientDPostcode As String, ByVal ClientDTelephone As String, ByVal ClientDMobile As String, ByVal ClientDFax As String, ByVal ClientDEmail As String, ByVal ClientNotes As String, ByVal ClientBuildingType As String, ByVal ClientAccess As String, ByVal ClientParking As String, ByVal ClientDirections As String, ByVal ClientDBuildingType As String, ByVal ClientDAccess As String, ByVal ClientDParking As String, ByVal ClientDDirections As String, ByVal ClientParentRefNumber As String, ByVal ClientTaxNumber As String, ByVal ClientRemovalPackDate As Date, ByVal ClientRemovalDate As Date, ByVal ClientRemovalDeliveryDate As Date, ByVal ClientRemovalPeriod As String) As String
        
        ''' <summary>
        ''' Takes only the company ID, so the server alone decides what the returned string holds
        ''' for that company.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetQuestions", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetQuestions(ByVal MoverCompanyID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetJobComment", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetJobComment(ByVal MoverCompanyID As Integer) As String
        
        ''' <summary>
        ''' The three XML payloads travel as plain strings, so any markup in them is escaped inside
        ''' the SOAP body rather than sent as nested elements.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SetQuestions", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SetQuestions(ByVal MoverCompanyID As Integer, ByVal QuestionsXML As String, ByVal QuestionTypesXML As String, ByVal AnswersTypeXML As String) As String
        
        ''' <summary>
        ''' Takes and returns wrapper message types instead of flat parameters, so the SOAP body
        ''' layout is set by those types' serialization attributes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/JobSyncInsert", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function JobSyncInsert(ByVal request As JobSyncInsertRequest) As JobSyncInsertResponse
        
        ''' <summary>
        ''' Uses the same request and response wrapper pattern as the insert call, with its own pair
        ''' of message types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/JobSyncUpdate", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function JobSyncUpdate(ByVal request As JobSyncUpdateRequest) As JobSyncUpdateResponse
        
        ''' <summary>
        ''' Takes no arguments and returns a DataTable, which XmlSerializer carries as an embedded
        ''' schema plus its rows, so the table's columns are known only once the reply is read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/JobSyncData", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function JobSyncData() As System.Data.DataTable
        
        ''' <summary>
        ''' Each of these four ID update calls takes the job ID and one linked ID, and returns only
        ''' a Boolean, so the caller learns success or failure but no reason.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/JobIDOriginUpdate", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function JobIDOriginUpdate(ByVal intJobID As Integer, ByVal intJobIDOrigin As Integer) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/JobIDConsolidationUpdate", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function JobIDConsolidationUpdate(ByVal intJobID As Integer, ByVal intJobIDConsolidation As Integer) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/JobIDTransitUpdate", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function JobIDTransitUpdate(ByVal intJobID As Integer, ByVal intJobIDTransit As Integer) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/JobIDDestinationUpdate", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function JobIDDestinationUpdate(ByVal intJobID As Integer, ByVal intJobIDDestination As Integer) As Boolean
        
        ''' <summary>
        ''' This and the next two calls follow the wrapper message pattern, each with a request and
        ''' response type of its own.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/JobSyncUpdateByOriginAgent", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function JobSyncUpdateByOriginAgent(ByVal request As JobSyncUpdateByOriginAgentRequest) As JobSyncUpdateByOriginAgentResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/JobSyncUpdateByConsolidatorAgent", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function JobSyncUpdateByConsolidatorAgent(ByVal request As JobSyncUpdateByConsolidatorAgentRequest) As JobSyncUpdateByConsolidatorAgentResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/JobSyncUpdateByDestinationAgent", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function JobSyncUpdateByDestinationAgent(ByVal request As JobSyncUpdateByDestinationAgentRequest) As JobSyncUpdateByDestinationAgentResponse
    End Interface
    
End Namespace
