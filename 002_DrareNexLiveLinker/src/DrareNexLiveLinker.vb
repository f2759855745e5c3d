' Runs as a Windows service that links local databases, reached through ODBC data sources whose
' names start with "DrareNexSQL", to a SOAP web service through Service1SoapClient. OnStart lists
' the data sources through ODBC32 calls. For each match it calls QuestionsToXml, which uploads
' three quality-control tables as ADO-persisted XML, and it then enables Timer, which OnStop
' disables again. RunImport moves data the other way: it pulls enquiries, questionnaire answers
' and feedback as XML, turns each into a recordset with RecordsetFromXMLString and writes the rows
' into local tables. Both transfers identify the client to the web service by an id read from
' tblPreferences, and both log to the DrareNexLive event source that the constructor sets up.
Imports WindowsApplication1.DrareNexLiveServer
Imports ADODB
Imports Microsoft.Win32

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DrareNexLiveLinker
    Inherits System.ServiceProcess.ServiceBase

    ''' <summary>
    ''' These are return and direction codes for the ODBC API; SQL_FETCH_NEXT asks SQLDataSources
    ''' for the entry after the one returned by the previous call.
    ''' </summary>
    Const SQL_SUCCESS As Integer = 0
    Const SQL_FETCH_NEXT As Integer = 1
    Const ODBC_ADD_DSN As Short = 1  ' Add data source
    Const ODBC_CONFIG_DSN As Short = 2  ' Configure (edit) data source
    Const ODBC_REMOVE_DSN As Short = 3  ' Remove data source
    Const ODBC_ADD_SYS_DSN As Short = 4  ' Add system data source
    Const vbAPINull As Integer = 0 ' NULL Pointer

    ''' <summary>
    ''' Class-wide web-service client and event log. QuestionsToXml and RunImport each declare their
    ''' own local ws, which hides this field inside those methods.
    ''' </summary>
    Private ws As New Service1SoapClient
    Private linq As New LinqToSqlLocal
    Private MMLEventLog As New EventLog
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Timer As System.Timers.Timer
    ''' <summary>
    ''' Declare marshals these String arguments as ANSI text by default. The native call writes into
    ''' the caller's buffer, and the Short lengths match the SQLSMALLINT parameters of the ODBC
    ''' functions.
    ''' </summary>
    Private Declare Function SQLDataSources Lib "ODBC32.DLL" (ByVal henv As IntPtr, ByVal fDirection As Short, ByVal szDSN As String, ByVal cbDSNMax As Short, ByRef pcbDSN As Short, ByVal szDescription As String, ByVal cbDescriptionMax As Short, ByRef pcbDescription As Short) As Short
    Private Declare Function SQLAllocEnv Lib "ODBC32.DLL" (ByRef env As IntPtr) As Short
    Private Declare Function SQLFreeEnv Lib "ODBC32.DLL" (ByVal env As IntPtr) As Short
    Private Declare Function SQLConfigDataSource Lib "ODBCCP32.DLL" (ByVal hwndParent As Integer, ByVal fRequest As Integer, ByVal lpszDriver As String, ByVal lpszAttributes As String) As Integer


    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()

        ' With AutoLog off, ServiceBase writes no start or stop entries of its own, so every log
        ' entry comes from MMLEventLog.
        Me.AutoLog = False
        ' The source is registered under the DrareNexLiveLog log only when it is missing, because
        ' CreateEventSource raises an error for a source that already exists.
        If Not EventLog.SourceExists("DrareNexLive") Then EventLog.CreateEventSource("DrareNexLive", "DrareNexLiveLog")

        Me.MMLEventLog.Source = "DrareNexLive"



    End Sub

    Protected Overrides Sub OnStart(ByVal args As String())

        ' Any error in the enumeration jumps to ErrorHandler, which skips SQLFreeEnv and the line
        ' that enables Timer.
        On Error GoTo ErrorHandler

        MMLEventLog.WriteEntry("DrareNex Live service started version 2.00.0001")

        Dim rtn As Integer
        Dim DSN As String
        Dim DR As String
        Dim Response As Short
        Dim henv As IntPtr ' Handle Environment Variable
        Dim lenDSN As Short
        Dim lenDR As Short

        ' SQLAllocEnv fills henv through ByRef. Every SQLDataSources call in the loop uses this
        ' one handle, and SQLFreeEnv releases it after the loop.
        rtn = SQLAllocEnv(henv)

        'Once the success of the environment handle is confirmed,
        'start enumerating the datasources. This is done by repeatedly
        'calling the SQLDataSources function with a request to retrieve
        'the next datasource (specified by the constant SQL_FETCH_NEXT)
        'until no datasources remain.

        If rtn <> -1 Then 'SQL_INVALID_HANDLE is -2
            ' Response starts at 0, which equals SQL_SUCCESS, so the first fetch always runs. The
            ' loop ends after the first call that does not succeed, such as the one past the last
            ' data source, but that call's text still goes through the prefix test below.
            Do While Response = SQL_SUCCESS
                ' Fresh 1024-space buffers are passed on every pass, matching the 1024 maximum
                ' lengths given to the call, and Trim removes the padding before the name is
                ' tested.
                DSN = Space$(1024)
                DR = Space$(1024)
                'the call to SQLDataSources returns the name of the DSN
                'and the DSN's Description.
                Response = SQLDataSources(henv, SQL_FETCH_NEXT, DSN, 1024, lenDSN, DR, 1024, lenDR)
                DSN = DSN.Trim
                DR = DR.Trim

                ' The name must have at least 11 characters before Substring(0, 11) is safe. For
                ' example "DrareNexSQL2" passes on to the prefix test, while a shorter name like
                ' "DrareNex" is skipped.
                If DSN.Length >= 11 Then
                    If DSN.Substring(0, 11) = "DrareNexSQL" Then
                        MMLEventLog.WriteEntry("DrareNex Live connected to DSN " + DSN + " version 2.00.0001")
                        ' The upload for each matching source runs to completion before the next
                        ' fetch. QuestionsToXml traps its own errors, so a failing database is
                        ' logged and enumeration carries on.
                        QuestionsToXml(DSN)
                    End If
                End If


            Loop
            SQLFreeEnv(henv)
        End If

        ' This line is reached only when the enumeration ends without an error, so after a failure
        ' the Timer stays disabled.
        Timer.Enabled = True

        Exit Sub
ErrorHandler:
        ' DSN holds the name from the last fetch, which may not be the source that failed. Before
        ' the first fetch it is Nothing, and + then joins it as empty text.
        MMLEventLog.WriteEntry("DrareNex Live error connecting to DSN " + DSN + " details: " + Err.Description)

    End Sub
    ''' <summary>
    ''' Builds a SQL Server connection string that uses the service account's Windows login, from
    ''' the Server and Database values under the DSN's key in the machine-wide ODBC.INI. For
    ''' example, Server=SRV1 and Database=Moves give "Server=SRV1;
    ''' Database=Moves;Trusted_Connection=True;". A missing value becomes "NotFound", while a
    ''' missing key makes GetValue return Nothing, which joins as empty text.
    ''' </summary>
    Public Shared Function DBMLConnectionString(ByVal DSNName As String) As String
        Dim DatabaseServer As String = CType(Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\ODBC\ODBC.INI\" + DSNName, "Server", "NotFound"), String)
        Dim DatabaseCatalog As String = CType(Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\ODBC\ODBC.INI\" + DSNName, "Database", "NotFound"), String)

        Dim ConnectionString As String = "Server=" + DatabaseServer + "; Database=" + DatabaseCatalog + ";Trusted_Connection=True;"

        Return ConnectionString
    End Function


    ''' <summary>
    ''' Disabling the Timer stops further Elapsed events but does not interrupt work that is already
    ''' running.
    ''' </summary>
    Protected Overrides Sub OnStop()
        Timer.Enabled = False
    End Sub
    ''' <summary>
    ''' Uploads the three quality-control tables for one data source as ADO XML in a single
    ''' SetQuestions call. Any error is logged, and the connection, if it opened, is closed on both
    ''' paths.
    ''' </summary>
    Public Sub QuestionsToXml(ByVal DSNName As String)

        On Error GoTo ErrorHandler


        Dim rsQQ As Recordset = New RecordsetClass
        Dim rsQQT As Recordset = New RecordsetClass
        Dim rsQQTA As Recordset = New RecordsetClass
        Dim MovecoConn As Connection = New ConnectionClass
        Dim objStome As Stream = New Stream
        Dim objStomt As Stream = New Stream
        Dim objStomta As Stream = New Stream
        Dim SingleRecordset As Recordset = New Recordset
        Dim xmlMoveCo As String
        Dim xmlMoveComt As String
        Dim xmlMoveComta As String
        Dim ClientCompanyID As Integer
        Dim ClientCompanyIDExists As Boolean

        ' A new client is created on every call. It hides the class field, so SetQuestions below
        ' goes through this instance.
        Dim ws As New Service1SoapClient


        With MovecoConn
            .Open("DSN=" & DSNName, , , -1)
        End With

        'Find ClientCompanyID
        With SingleRecordset
            ' The ClientID column is looked for by name among the fields of the first preferences
            ' row. The loop stops at the first match, so the flag ends True only when some field
            ' has that name. If the table has no rows, ClientCompanyID stays 0 and the upload
            ' still goes ahead with 0.
            .Open("SELECT * FROM tblPreferences", MovecoConn, CursorTypeEnum.adOpenForwardOnly, LockTypeEnum.adLockReadOnly)

            If Not .EOF Then
                For I As Integer = 0 To .Fields.Count - 1
                    If SingleRecordset.Fields(I).Name = "ClientID" Then
                        ClientCompanyIDExists = True
                        Exit For
                    Else
                        ClientCompanyIDExists = False
                    End If
                Next I

                If ClientCompanyIDExists Then
                    ClientCompanyID = SingleRecordset.Fields("ClientID").Value
                Else
                    ' When ClientID is absent, the EDIEmailAddress value is put into an Integer. A
                    ' value that cannot convert raises an error, which goes to the handler before
                    ' anything is uploaded.
                    ClientCompanyID = SingleRecordset.Fields("EDIEmailAddress").Value
                End If
            End If

            .Close()
        End With


        'Start with the Questions
        With rsQQ
            .Open("SELECT * FROM tblQualityControlQuestion", MovecoConn, CursorTypeEnum.adOpenForwardOnly, LockTypeEnum.adLockReadOnly)
            ' Each table is saved as XML into its own Stream. All three are saved before any text
            ' is read, so one SetQuestions call can carry all of them.
            .Save(objStome, PersistFormatEnum.adPersistXML)
            .Close()
        End With

        'Now Question Types
        With rsQQT
            .Open("SELECT * FROM tblQualityControlQuestionType", MovecoConn, CursorTypeEnum.adOpenForwardOnly, LockTypeEnum.adLockReadOnly)
            .Save(objStomt, PersistFormatEnum.adPersistXML)
            .Close()
        End With

        'Now Answers
        With rsQQTA
            .Open("SELECT * FROM tblQualityControlQuestionTypeAnswer", MovecoConn, CursorTypeEnum.adOpenForwardOnly, LockTypeEnum.adLockReadOnly)
            .Save(objStomta, PersistFormatEnum.adPersistXML)
            .Close()
        End With

        ' ReadText with no count reads the whole text of each stream.
        xmlMoveCo = objStome.ReadText()

        xmlMoveComt = objStomt.ReadText()

        xmlMoveComta = objStomta.ReadText()

        ' SetQuestions runs while the log text is being built, so its reply is written into the
        ' entry. If the call fails, control jumps to the handler and this entry is never written.
        MMLEventLog.WriteEntry("DrareNex Live upload job questions for " & ClientCompanyID.ToString & " response: " & ws.SetQuestions(ClientCompanyID, xmlMoveCo, xmlMoveComt, xmlMoveComta))


        GoTo Done
ErrorHandler:
        MMLEventLog.WriteEntry("DrareNex Live Error reported: " & Err.Description & " (" & Err.Number & " from " & Err.Source & ")")
Done:
        If MovecoConn.State = ObjectStateEnum.adStateOpen Then MovecoConn.Close()

    End Sub
    ''' <summary>
    ''' Imports, in this order, new enquiries into tblClient, questionnaire answers into
    ''' tblJobQualityControl, and client feedback into tblJob. All of it uses one connection that is
    ''' closed at Done, if it opened.
    ''' </summary>
    Public Sub RunImport(ByVal DSNName As String)

        On Error GoTo ErrorHandler

        Dim rsMovecoRef As Recordset = New RecordsetClass
        Dim rsMovecoEnquiries As Recordset = New RecordsetClass
        Dim rsJobs As Recordset = New RecordsetClass
        Dim rsMovecoComments As Recordset = New RecordsetClass
        Dim rsMovecoQuestions As Recordset = New RecordsetClass
        Dim rsJobQuestions As Recordset = New RecordsetClass
        Dim ws As New Service1SoapClient
        Dim MovecoConn As Connection = New ConnectionClass
        Dim sClientCompany As Recordset = New Recordset
        Dim xml As String
        Dim Movecoxml As String
        Dim ClientCompanyID As Integer
        Dim CompanyID As Integer
        Dim ClientCompanyIDExists As Boolean

        ' One connection serves the whole import. Each row added or updated below is written by
        ' its own Update, so an error part-way leaves the earlier rows in place.
        With MovecoConn
            .Open("DSN=" & DSNName, , , -1)
        End With

        SynchronizeJob()

        'Find ClientCompanyID
        With sClientCompany
            .Open("SELECT * FROM tblPreferences", MovecoConn, CursorTypeEnum.adOpenForwardOnly, LockTypeEnum.adLockReadOnly)

            If Not .EOF Then
                For I As Integer = 0 To .Fields.Count - 1
                    If sClientCompany.Fields(I).Name = "ClientID" Then
                        ClientCompanyIDExists = True
                        Exit For
                    Else
                        ClientCompanyIDExists = False
                    End If
                Next I

                If ClientCompanyIDExists Then
                    ClientCompanyID = sClientCompany.Fields("ClientID").Value
                Else
                    ClientCompanyID = sClientCompany.Fields("EDIEmailAddress").Value
                End If
            End If

            .Close()
        End With

        MMLEventLog.WriteEntry("DrareNex Live import run for MoverCompanyID: " & ClientCompanyID.ToString)

        ' The same recordset object is reopened after Close. Only the first tblCompany row is
        ' read; its CompanyID is stamped on every imported client and stays 0 if the table is
        ' empty.
        With sClientCompany
            .Open("SELECT CompanyID FROM tblCompany", MovecoConn, CursorTypeEnum.adOpenForwardOnly, LockTypeEnum.adLockReadOnly)
            If Not .EOF Then
                CompanyID = sClientCompany.Fields("CompanyID").Value
            End If
            .Close()
        End With

        xml = ws.GetEnquiries(ClientCompanyID)

        rsMovecoEnquiries = RecordsetFromXMLString(xml)

        'Go through the Client List and Import the new records
        With rsMovecoRef
            ' A dynamic cursor with optimistic locking lets AddNew and Update insert rows. The
            ' query names the whole table only to get an updatable recordset for the inserts.
            .Open("SELECT * FROM tblClient", MovecoConn, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)
            With rsMovecoEnquiries
                Do While Not .EOF
                    ' Each enquiry row becomes one new tblClient row. Most columns copy across by
                    ' the same name, but the source columns Directions and DDirections feed
                    ' DirectionNotes and DDirectionNotes.
                    rsMovecoRef.AddNew()

                    rsMovecoRef.Fields("CompanyID").Value = CompanyID
                    rsMovecoRef.Fields("CompanyName").Value = .Fields("CompanyName").Value
                    rsMovecoRef.Fields("Title").Value = .Fields("Title").Value
                    rsMovecoRef.Fields("FirstName").Value = .Fields("FirstName").Value
                    rsMovecoRef.Fields("Surname").Value = .Fields("Surname").Value
                    rsMovecoRef.Fields("Position").Value = .Fields("Position").Value
                    rsMovecoRef.Fields("Address1").Value = .Fields("Address1").Value
                    rsMovecoRef.Fields("Address2").Value = .Fields("Address2").Value
                    rsMovecoRef.Fields("Address3").Value = .Fields("Address3").Value
                    rsMovecoRef.Fields("Address4").Value = .Fields("Address4").Value
                    rsMovecoRef.Fields("Postcode").Value = .Fields("Postcode").Value
                    rsMovecoRef.Fields("CountryID").Value = .Fields("CountryID").Value
                    rsMovecoRef.Fields("Zone").Value = .Fields("Zone").Value
                    rsMovecoRef.Fields("Telephone").Value = .Fields("Telephone").Value
                    rsMovecoRef.Fields("Mobile").Value = .Fields("Mobile").Value
                    rsMovecoRef.Fields("Email").Value = .Fields("Email").Value
                    rsMovecoRef.Fields("Fax").Value = .Fields("Fax").Value
                    rsMovecoRef.Fields("BuildingType").Value = .Fields("BuildingType").Value
                    rsMovecoRef.Fields("Access").Value = .Fields("Access").Value
                    rsMovecoRef.Fields("Parking").Value = .Fields("Parking").Value
                    rsMovecoRef.Fields("DirectionNotes").Value = .Fields("Directions").Value
                    rsMovecoRef.Fields("EnquiryNotes").Value = .Fields("EnquiryNotes").Value
                    rsMovecoRef.Fields("EntryDate").Value = .Fields("EntryDate").Value
                    rsMovecoRef.Fields("RemovalPackDate").Value = .Fields("RemovalPackDate").Value
                    rsMovecoRef.Fields("RemovalDate").Value = .Fields("RemovalDate").Value
                    rsMovecoRef.Fields("RemovalDeliveryDate").Value = .Fields("RemovalDeliveryDate").Value
                    rsMovecoRef.Fields("RemovalPeriod").Value = .Fields("RemovalPeriod").Value
                    rsMovecoRef.Fields("DCompanyName").Value = .Fields("DCompanyName").Value
                    rsMovecoRef.Fields("DTitle").Value = .Fields("DTitle").Value
                    rsMovecoRef.Fields("DFirstName").Value = .Fields("DFirstName").Value
                    rsMovecoRef.Fields("DSurname").Value = .Fields("DSurname").Value
                    rsMovecoRef.Fields("DPosition").Value = .Fields("DPosition").Value
                    rsMovecoRef.Fields("DAddress1").Value = .Fields("DAddress1").Value
                    rsMovecoRef.Fields("DAddress2").Value = .Fields("DAddress2").Value
                    rsMovecoRef.Fields("DAddress3").Value = .Fields("DAddress3").Value
                    rsMovecoRef.Fields("DAddress4").Value = .Fields("DAddress4").Value
                    rsMovecoRef.Fields("DPostcode").Value = .Fields("DPostcode").Value
                    rsMovecoRef.Fields("DTelephone").Value = .Fields("DTelephone").Value
                    rsMovecoRef.Fields("DMobile").Value = .Fields("DMobile").Value
                    rsMovecoRef.Fields("DEmail").Value = .Fields("DEmail").Value
                    rsMovecoRef.Fields("DFax").Value = .Fields("DFax").Value
                    rsMovecoRef.Fields("DBuildingType").Value = .Fields("DBuildingType").Value
                    rsMovecoRef.Fields("DAccess").Value = .Fields("DAccess").Value
                    rsMovecoRef.Fields("DParking").Value = .Fields("DParking").Value
                    rsMovecoRef.Fields("DDirectionNotes").Value = .Fields("DDirections").Value
                    rsMovecoRef.Fields("ParentRefNumber").Value = .Fields("ParentRefNumber").Value
                    rsMovecoRef.Fields("TaxNumber").Value = .Fields("TaxNumber").Value
                    rsMovecoRef.Fields("ClientSourceID").Value = .Fields("ClientSourceID").Value
                    rsMovecoRef.Update()
                    ' ClientID is read after Update, so the entry shows the value that the
                    ' recordset holds for the newly stored row.
                    MMLEventLog.WriteEntry("DrareNex Live imported Client ID " + rsMovecoRef.Fields("ClientID").Value.ToString + " - " + .Fields("Firstname").Value.ToString + " " + .Fields("Surname").Value.ToString)
                    .MoveNext()
                Loop
                ' This closes the enquiries recordset; the outer Close below closes tblClient.
                .Close()
            End With
            .Close()
        End With

        Movecoxml = ws.GetQuestions(ClientCompanyID)

        rsMovecoQuestions = RecordsetFromXMLString(Movecoxml)
        With rsJobQuestions
            .Open("SELECT * FROM tblJobQualityControl", MovecoConn, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)
            With rsMovecoQuestions
                Do While Not .EOF

                    rsJobQuestions.AddNew()
                    ' AddNew has already started the answer row, and it stays pending while tblJob
                    ' is opened and updated on this separate recordset. rsJobs is opened and
                    ' closed once per row, so it is closed again before the next pass. CLng makes
                    ' the JobID a number in the WHERE clause; a null or non-numeric JobID raises
                    ' an error and ends the import at the handler.
                    rsJobs.Open("SELECT JobID, QualityProcessed FROM tblJob WHERE JobID = " & CLng(.Fields("JobID").Value), _
                                MovecoConn, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)
                    If Not rsJobs.EOF Then
                        ' -1 is True in VB and in Yes/No columns, and it marks the job as having
                        ' answers. If no job has the id, the answer row is still inserted below.
                        rsJobs.Fields("QualityProcessed").Value = -1
                        rsJobs.Update()
                    End If
                    rsJobs.Close()

                    rsJobQuestions.Fields("JobID").Value = .Fields("JobID").Value
                    rsJobQuestions.Fields("JobQualityControlQuestion").Value = .Fields("JobQualityControlQuestion").Value
                    rsJobQuestions.Fields("JobQualityControlAnswer").Value = .Fields("JobQualityControlAnswer").Value
                    rsJobQuestions.Fields("JobQualityControlAnswerScore").Value = .Fields("JobQualityControlAnswerScore").Value
                    ' This Update commits the row that AddNew began, now that all four answer
                    ' fields are filled. For example, an answer row with JobID 42 sets
                    ' QualityProcessed on job 42 and adds one tblJobQualityControl row for 42.
                    rsJobQuestions.Update()
                    MMLEventLog.WriteEntry("DrareNex Live imported Job ID: " + .Fields("JobID").Value.ToString)
                    .MoveNext()
                Loop
                .Close()
            End With
            .Close()
        End With

        Movecoxml = ws.GetJobComment(ClientCompanyID)

        rsMovecoComments = RecordsetFromXMLString(Movecoxml)

        With rsMovecoComments
            Do While Not .EOF
                ' Feedback is written only onto jobs that already exist, and unmatched ids are
                ' skipped. The log line below is written for every row either way.
                rsJobs.Open("SELECT JobID, QualityClientFeedback FROM tblJob WHERE JobID = " & CLng(.Fields("JobID").Value), _
                            MovecoConn, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)
                If Not rsJobs.EOF Then
                    ' A null Comments value turns into empty text through DBNull's ToString. For
                    ' example, a row with JobID 42 and Comments "Good" sets QualityClientFeedback
                    ' on job 42 to "Good".
                    rsJobs.Fields("QualityClientFeedback").Value = .Fields("Comments").Value.ToString
                    rsJobs.Update()

                End If
                rsJobs.Close()
                MMLEventLog.WriteEntry("DrareNex Live imported Job Comments ID: " + .Fields("JobID").Value.ToString)
                .MoveNext()
            Loop
            .Close()
        End With

        GoTo Done
ErrorHandler:
        MMLEventLog.WriteEntry("DrareNex Live Error reported: " & Err.Description & " (" & Err.Number & " from " & Err.Source & ")")
Done:
        If MovecoConn.State = ObjectStateEnum.adStateOpen Then MovecoConn.Close()

    End Sub
    ''' <summary>
    ''' Rebuilds a recordset from ADO-persisted XML text. On any failure the exception is logged and
    ''' the recordset comes back unopened, so the caller's first .EOF check raises an error into its
    ''' own handler.
    ''' </summary>
    Function RecordsetFromXMLString(ByVal sXML As String) As Recordset
        Dim rs As Recordset = New RecordsetClass

        Try
            Dim oStream As Stream = New Stream
            ' Opening a Stream with no source gives an empty in-memory text stream, which then
            ' receives the XML.
            oStream.Open()
            oStream.WriteText(sXML)
            ' After WriteText the position is at the end of the stream. Resetting it to 0 lets the
            ' recordset read the XML from the start.
            oStream.Position = 0
            ' Opening from a Stream rebuilds the persisted recordset without a connection. The
            ' read-only lock suits the callers, which only read fields and call MoveNext.
            rs.Open(oStream, , CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockReadOnly)
            oStream.Close()
            oStream = Nothing
        Catch ex As Exception
            ' Err is filled in for exceptions caught by Try as well, so this entry uses the same
            ' format as the On Error handlers.
            MMLEventLog.WriteEntry("DrareNex Live Error reported: " & Err.Description & " (" & Err.Number & " from " & Err.Source & ")")
        End Try
        Return rs
    End Function
End Class
