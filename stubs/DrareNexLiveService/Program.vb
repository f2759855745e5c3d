' Stand-in for the hosted DrareNex Live web service, which cannot be had here. A console program
' that hosts the project's own contract, Service1Soap, with ServiceHost and BasicHttpBinding on
' localhost (the port is the setting Port in App.config). Its data is one XML file named on the
' command line: read at start and written back after every change.
'     mono DrareNexLiveService.exe data.xml
Module Program
    Sub Main(ByVal Args As String())
        Dim Address As String = "http://localhost:" & Configuration.ConfigurationManager.AppSettings("Port") & "/Service1.asmx"
        Dim Binding As New BasicHttpBinding With {.MaxReceivedMessageSize = 67108864, .ReaderQuotas = Xml.XmlDictionaryReaderQuotas.Max}
        Dim Host As New ServiceHost(New LiveService(Args(0)))
        Host.AddServiceEndpoint(GetType(Service1Soap), Binding, Address)
        Host.Open()
        Console.WriteLine("DrareNex Live stand-in listening on " & Address)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module

<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single)>
Public Class LiveService
    Implements Service1Soap

    Private ReadOnly DataFile As String
    Private ReadOnly Data As New DataSet("DrareNexLive")
    Private ReadOnly Jobs As DataTable

    Public Sub New(ByVal DataFile As String)
        Me.DataFile = DataFile
        AddTable("Enquiries", "MoverCompanyID CountryID ClientSourceID", "EntryDate RemovalPackDate RemovalDate RemovalDeliveryDate",
                 "CompanyName Title FirstName Surname Position Address1 Address2 Address3 Address4 Postcode Zone Telephone Mobile Email Fax BuildingType Access Parking Directions EnquiryNotes RemovalPeriod " &
                 "DCompanyName DTitle DFirstName DSurname DPosition DAddress1 DAddress2 DAddress3 DAddress4 DPostcode DTelephone DMobile DEmail DFax DBuildingType DAccess DParking DDirections ParentRefNumber TaxNumber")
        AddTable("Answers", "MoverCompanyID JobID JobQualityControlAnswerScore", "", "JobQualityControlQuestion JobQualityControlAnswer")
        AddTable("Comments", "MoverCompanyID JobID", "", "Comments")
        AddTable("Questions", "MoverCompanyID", "", "QuestionsXML QuestionTypesXML AnswersTypeXML").Columns.Remove("HandedOut")
        ' A job holds JobID and every member of JobSyncInsertRequest, each typed as the service's
        ' JobSync, which reads JobSyncData, types it: Single, Double or Short where the contract
        ' has Decimal or Integer.
        Jobs = Data.Tables.Add("Jobs")
        Jobs.Columns.Add("JobID", GetType(Integer))
        For Each Member As Reflection.FieldInfo In GetType(JobSyncInsertRequest).GetFields()
            Dim Read As Reflection.PropertyInfo = GetType(DrareNexLiveLinker.JobSync).GetProperty(Member.Name, Reflection.BindingFlags.IgnoreCase Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance)
            Dim Type As Type = If(Read Is Nothing, Member.FieldType, Read.PropertyType)
            Jobs.Columns.Add(Member.Name, If(Nullable.GetUnderlyingType(Type), Type))
        Next
        If IO.File.Exists(DataFile) Then Data.ReadXml(DataFile, XmlReadMode.IgnoreSchema)
    End Sub

    ' A table of the given Integer, Date and String columns, and HandedOut, set once a row was sent.
    Private Function AddTable(ByVal Name As String, ByVal Integers As String, ByVal Dates As String, ByVal Strings As String) As DataTable
        Dim Table As DataTable = Data.Tables.Add(Name)
        For Each Column As String In Integers.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
            Table.Columns.Add(Column, GetType(Integer))
        Next
        For Each Column As String In Dates.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
            Table.Columns.Add(Column, GetType(Date))
        Next
        For Each Column As String In Strings.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
            Table.Columns.Add(Column, GetType(String))
        Next
        Table.Columns.Add("HandedOut", GetType(Boolean)).DefaultValue = False
        Return Table
    End Function

    Private Sub Save()
        Data.WriteXml(DataFile)
    End Sub

    ' ADO's persisted XML of the mover's rows of a table that were not handed out before; they are
    ' then marked handed out.
    Private Function HandOut(ByVal Name As String, ByVal MoverCompanyID As Integer) As String
        Dim Table As DataTable = Data.Tables(Name)
        Dim Rs As New ADODB.Recordset
        For Each Column As DataColumn In Table.Columns
            If Column.ColumnName <> "HandedOut" Then Rs.Fields.Append(Column.ColumnName, If(Column.DataType Is GetType(Integer), ADODB.DataTypeEnum.adInteger, If(Column.DataType Is GetType(Date), ADODB.DataTypeEnum.adDate, ADODB.DataTypeEnum.adVarWChar)))
        Next
        Rs.Open()
        For Each Row As DataRow In Table.Select("MoverCompanyID = " & MoverCompanyID & " AND ISNULL(HandedOut, False) = False")
            Rs.AddNew()
            For i As Integer = 0 To Rs.Fields.Count - 1
                Rs.Fields(i).Value = Row(Rs.Fields(i).Name)
            Next
            Rs.Update()
            Row("HandedOut") = True
        Next
        Dim Text As New ADODB.Stream
        Rs.Save(Text, ADODB.PersistFormatEnum.adPersistXML)
        Save()
        Return Text.ReadText()
    End Function

    Public Function GetEnquiries(ByVal MoverCompanyID As Integer) As String Implements Service1Soap.GetEnquiries
        Return HandOut("Enquiries", MoverCompanyID)
    End Function

    Public Function GetQuestions(ByVal MoverCompanyID As Integer) As String Implements Service1Soap.GetQuestions
        Return HandOut("Answers", MoverCompanyID)
    End Function

    Public Function GetJobComment(ByVal MoverCompanyID As Integer) As String Implements Service1Soap.GetJobComment
        Return HandOut("Comments", MoverCompanyID)
    End Function

    Public Function SetQuestions(ByVal MoverCompanyID As Integer, ByVal QuestionsXML As String, ByVal QuestionTypesXML As String, ByVal AnswersTypeXML As String) As String Implements Service1Soap.SetQuestions
        Dim Questions As DataTable = Data.Tables("Questions")
        For Each Row As DataRow In Questions.Select("MoverCompanyID = " & MoverCompanyID)
            Questions.Rows.Remove(Row)
        Next
        Questions.Rows.Add(MoverCompanyID, QuestionsXML, QuestionTypesXML, AnswersTypeXML)
        Save()
        Return "Kept " & (QuestionsXML.Length + QuestionTypesXML.Length + AnswersTypeXML.Length) & " characters of questions, types and answers for mover " & MoverCompanyID
    End Function

    Public Function JobSyncInsert(ByVal request As JobSyncInsertRequest) As JobSyncInsertResponse Implements Service1Soap.JobSyncInsert
        Dim Row As DataRow = Jobs.NewRow()
        Dim LastJobID As Object = Jobs.Compute("MAX(JobID)", "")
        Row("JobID") = If(IsDBNull(LastJobID), 1, LastJobID + 1)
        Jobs.Rows.Add(WriteMembers(request, Row))
        Save()
        Return New JobSyncInsertResponse(Row("JobID"))
    End Function

    Public Function JobSyncData() As DataTable Implements Service1Soap.JobSyncData
        Return Jobs.Copy()
    End Function

    ' Sets one job ID column of the job intJobID; False where there is no such job.
    Private Function SetJobID(ByVal intJobID As Integer, ByVal Column As String, ByVal ID As Integer) As Boolean
        Dim Found As DataRow() = Jobs.Select("JobID = " & intJobID)
        For Each Row As DataRow In Found
            Row(Column) = ID
        Next
        Save()
        Return Found.Length > 0
    End Function

    Public Function JobIDOriginUpdate(ByVal intJobID As Integer, ByVal intJobIDOrigin As Integer) As Boolean Implements Service1Soap.JobIDOriginUpdate
        Return SetJobID(intJobID, "JobIDOrigin", intJobIDOrigin)
    End Function

    Public Function JobIDConsolidationUpdate(ByVal intJobID As Integer, ByVal intJobIDConsolidation As Integer) As Boolean Implements Service1Soap.JobIDConsolidationUpdate
        Return SetJobID(intJobID, "JobIDConsolidation", intJobIDConsolidation)
    End Function

    Public Function JobIDTransitUpdate(ByVal intJobID As Integer, ByVal intJobIDTransit As Integer) As Boolean Implements Service1Soap.JobIDTransitUpdate
        Return SetJobID(intJobID, "JobIDTransit", intJobIDTransit)
    End Function

    Public Function JobIDDestinationUpdate(ByVal intJobID As Integer, ByVal intJobIDDestination As Integer) As Boolean Implements Service1Soap.JobIDDestinationUpdate
        Return SetJobID(intJobID, "JobIDDestination", intJobIDDestination)
    End Function

    ' Copies every member of a request into the job's column of the same name.
    Private Function WriteMembers(ByVal Request As Object, ByVal Row As DataRow) As DataRow
        For Each Member As Reflection.FieldInfo In Request.GetType().GetFields()
            Row(Member.Name) = If(Member.GetValue(Request), DBNull.Value)
        Next
        Return Row
    End Function

    ' Writes a request into the jobs whose filter column equals the request's first job ID; the number written.
    Private Function UpdateJobs(ByVal Request As Object, ByVal Filter As String) As Integer
        Dim Found As DataRow() = Jobs.Select(Filter)
        For Each Row As DataRow In Found
            WriteMembers(Request, Row)
        Next
        Save()
        Return Found.Length
    End Function

    Public Function JobSyncUpdateByOriginAgent(ByVal request As JobSyncUpdateByOriginAgentRequest) As JobSyncUpdateByOriginAgentResponse Implements Service1Soap.JobSyncUpdateByOriginAgent
        Return New JobSyncUpdateByOriginAgentResponse(UpdateJobs(request, "JobIDOrigin = " & request.JobIDOrigin.GetValueOrDefault() & " AND MoverIDOrigin = " & request.MoverIDOrigin.GetValueOrDefault()))
    End Function

    Public Function JobSyncUpdateByConsolidatorAgent(ByVal request As JobSyncUpdateByConsolidatorAgentRequest) As JobSyncUpdateByConsolidatorAgentResponse Implements Service1Soap.JobSyncUpdateByConsolidatorAgent
        Return New JobSyncUpdateByConsolidatorAgentResponse(UpdateJobs(request, "JobIDConsolidation = " & request.JobIDConsolidation.GetValueOrDefault()))
    End Function

    Public Function JobSyncUpdateByDestinationAgent(ByVal request As JobSyncUpdateByDestinationAgentRequest) As JobSyncUpdateByDestinationAgentResponse Implements Service1Soap.JobSyncUpdateByDestinationAgent
        Return New JobSyncUpdateByDestinationAgentResponse(UpdateJobs(request, "JobIDDestination = " & request.JobIDDestination.GetValueOrDefault()))
    End Function

    ' Nothing in the two programs calls these.
    Public Function SubmitEnquiries(ByVal MoverCompanyID As Integer, ByVal ClientTitle As String, ByVal ClientFirstname As String, ByVal ClientSurname As String, ByVal ClientAddress1 As String, ByVal ClientAddress2 As String, ByVal ClientAddress3 As String, ByVal ClientAddress4 As String, ByVal ClientPostcode As String, ByVal ClientTelephone As String, ByVal ClientMobile As String, ByVal ClientEmail As String, ByVal ClientDAddress1 As String, ByVal ClientDAddress2 As String, ByVal ClientDAddress3 As String, ByVal ClientDAddress4 As String, ByVal ClientDPostcode As String, ByVal ClientNotes As String) As String Implements Service1Soap.SubmitEnquiries
        Throw New NotSupportedException()
    End Function

    Public Function SubmitEnquiriesFull(ByVal MoverCompanyID As Integer, ByVal ClientCompanyName As String, ByVal ClientTitle As String, ByVal ClientFirstname As String, ByVal ClientSurname As String, ByVal ClientAddress1 As String, ByVal ClientAddress2 As String, ByVal ClientAddress3 As String, ByVal ClientAddress4 As String, ByVal ClientPostcode As String, ByVal ClientTelephone As String, ByVal ClientMobile As String, ByVal ClientFax As String, ByVal ClientEmail As String, ByVal ClientDCompanyName As String, ByVal ClientDTitle As String, ByVal ClientDFirstname As String, ByVal ClientDSurname As String, ByVal ClientDAddress1 As String, ByVal ClientDAddress2 As String, ByVal ClientDAddress3 As String, ByVal ClientDAddress4 As String, ByVal ClientDPostcode As String, ByVal ClientDTelephone As String, ByVal ClientDMobile As String, ByVal ClientDFax As String, ByVal ClientDEmail As String, ByVal ClientNotes As String, ByVal ClientBuildingType As String, ByVal ClientAccess As String, ByVal ClientParking As String, ByVal ClientDirections As String, ByVal ClientDBuildingType As String, ByVal ClientDAccess As String, ByVal ClientDParking As String, ByVal ClientDDirections As String, ByVal ClientParentRefNumber As String, ByVal ClientTaxNumber As String, ByVal ClientRemovalPackDate As Date, ByVal ClientRemovalDate As Date, ByVal ClientRemovalDeliveryDate As Date, ByVal ClientRemovalPeriod As String) As String Implements Service1Soap.SubmitEnquiriesFull
        Throw New NotSupportedException()
    End Function

    Public Function JobSyncUpdate(ByVal request As JobSyncUpdateRequest) As JobSyncUpdateResponse Implements Service1Soap.JobSyncUpdate
        Throw New NotSupportedException()
    End Function
End Class
