' Runs a data import from a button click, using the ODBC API to list data sources and ADO to read
' and write each matching database. The click handler walks the ODBC data source list and calls
' RunImport for each source whose name starts with a fixed 11-character prefix. RunImport reads an
' identifier from tblPreferences and asks a SOAP service for enquiries, quality-control answers
' and job comments. Each reply is ADO persisted XML, which RecordsetFromXMLString turns into a
' recordset before its rows are appended or written into local tables. QuestionsToXml goes the
' other way, uploading three question tables as XML.
Imports System
Imports System.Runtime.InteropServices

''' <summary>
''' Form with one button. Each click enumerates the ODBC data sources and imports into every one
''' whose name starts with DrareNexSQL.
''' </summary>
Public Class DrareNexLive
    'Importer program for DrareNex
    ' Run on machine with DrareNex web services installed - usually on the server

    ' Contains ODBC API functions, 
    ' APIs have been converted to .NET calls using the Class View to  
    ' convert the ODBC declarations to .Net compatible declarations.
    ' Some Visual Basic code might need to be modified for the  
    ' prototype of some .NET functions to be correct.

    ' .Net component function SQLDataSources
    Private Declare Function SQLDataSources Lib "ODBC32.DLL" Alias "SQLDataSources" (ByVal henv As IntPtr, ByVal fDirection As Short, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VBByRefStr)> ByRef szDSN As String, ByVal cbDSNMax As Short, ByRef pcbDSN As Short, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VBByRefStr)> ByRef szDescription As String, ByVal cbDescriptionMax As Short, ByRef pcbDescription As Short) As Short
    ' .Net component function SQLAllocEnv
    Private Declare Function SQLAllocEnv Lib "ODBC32.DLL" Alias "SQLAllocEnv" (ByRef env As IntPtr) As Short
    ' .Net component function SQLFreeEnv
    Private Declare Function SQLFreeEnv Lib "ODBC32.DLL" Alias "SQLFreeEnv" (ByVal env As IntPtr) As Short
    ' .Net component function SQLConfigDataSource
    Private Declare Function SQLConfigDataSource Lib "ODBCCP32.DLL" Alias "SQLConfigDataSource" (ByVal hwndParent As Integer, ByVal fRequest As Integer, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VBByRefStr)> ByRef lpszDriver As String, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VBByRefStr)> ByRef lpszAttributes As String) As Integer

    ' Used with SQLDataSources
    Const SQL_SUCCESS = 0
    ''' <summary>
    ''' Passed as fDirection, so each SQLDataSources call returns the source after the previous one;
    ''' the position in the list is held by the environment handle. Any return other than
    ''' SQL_SUCCESS, including SQL_NO_DATA after the last source, ends the loop.
    ''' </summary>
    Const SQL_FETCH_NEXT = 1

    ' Used with SQLConfigDataSource
    Const ODBC_ADD_DSN As Short = 1
    Const ODBC_CONFIG_DSN As Short = 2
    Const ODBC_REMOVE_DSN As Short = 3
    Const ODBC_ADD_SYS_DSN As Short = 4 ' Add a system DSN

    Const vbAPINull As Integer = 0&

    ''' <summary>
    ''' iRet starts at 0, which equals SQL_SUCCESS, so the Do Until loop always makes at least one
    ''' fetch. henv starts as IntPtr.Zero and is filled in by SQLAllocEnv.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' declare input and output parameters
        Dim iRet As Short, sDSN As String, iDSNLen As Short
        Dim sDesc As String, iDescr As Short, henv As IntPtr

        ' An error raised here jumps to ErrGetODBCName, which skips SQLFreeEnv and the completion
        ' message. Errors caught inside RunImport are handled there and do not reach this handler.
        On Error GoTo ErrGetODBCName

        'allocate an environment handle
        If SQLAllocEnv(henv) <> -1 Then ' successful allocation
            ' The body still runs on the call that ends the list; the name test below then decides
            ' whether anything is imported for that pass.
            Do Until iRet <> SQL_SUCCESS

                ' VBByRefStr hands the string's own characters to the API as a writable buffer, so
                ' it must already be 1024 long to match the cbDSNMax and cbDescriptionMax values.
                ' It is refilled on every pass because the previous pass trimmed it shorter.
                sDSN = Space$(1024)
                sDesc = Space$(1024)
                'get the name of a data source
                iRet = SQLDataSources(henv, SQL_FETCH_NEXT, sDSN, 1024, iDSNLen, sDesc, 1024, iDescr)

                ' Trim strips the surrounding spaces left in the buffer, so the length check and
                ' the prefix test look at the name rather than the full 1024-character buffer.
                sDSN = sDSN.Trim
                sDesc = sDesc.Trim

                ' Substring(0, 11) raises an error on names shorter than 11 characters, so the
                ' length is checked first. The match is case-sensitive: "DrareNexSQL2" matches,
                ' "drarenexsql" does not.
                If sDSN.Length >= 11 Then
                    If sDSN.Substring(0, 11) = "DrareNexSQL" Then

                        ' If the event log entry cannot be written, the error goes to
                        ' ErrGetODBCName and the enumeration stops before RunImport is called for
                        ' this source.
                        EventLog.WriteEntry("DrareNexLive", "DrareNex Live connected to DSN " & sDSN & " version 1.0.9")
                        ' RunImport runs to completion before the next source is fetched. If it
                        ' catches its own error, it shows its own message and the loop then goes
                        ' on to the next matching source.
                        RunImport(sDSN)

                    End If
                End If

            Loop
            ' Only reached when the loop ends through a non-success return code.
            SQLFreeEnv(henv)
        End If

        ' Sits outside the allocation test, so the message also appears when SQLAllocEnv returns
        ' -1 and no source was examined.
        MsgBox("Import completed!", MsgBoxStyle.Information, "DrareNex Live import")
        ' Keeps the normal path from falling into the error label below.
        Exit Sub

ErrGetODBCName:
        ' sDSN holds the last name fetched and trimmed, or nothing if the error came before the
        ' first fetch; joining Nothing into the text gives an empty part.
        MsgBox("DrareNex Live error connecting to DSN " & sDSN & " details: " & Err.Description)

    End Sub

    ''' <summary>
    ''' Uploads the three quality-control tables as ADO XML so the hosted service holds the same
    ''' question set as this database.
    ''' </summary>
    Sub QuestionsToXml(ByVal DSNName As String)


        Dim ADORec As ADODB.Recordset
        Dim ADOtype As ADODB.Recordset
        Dim ADOAnswer As ADODB.Recordset
        Dim adoConnection As ADODB.Connection
        Dim adoStream1 As ADODB.Stream
        Dim adoStream2 As ADODB.Stream
        Dim adoStream3 As ADODB.Stream

        Dim sSQL As String
        Dim MoverCompanyID As Integer

        Dim QuestionsXML As String
        Dim TypeXML As String
        Dim AnswerXML As String

        Dim ADORec2 As ADODB.Recordset
        Dim includesClientID As Boolean

        On Error GoTo ErrorHandler

        ' adoConnection exists before anything can fail, so the State check at CloseEverything can
        ' always be evaluated, even when Open itself raised the error.
        ADORec = New ADODB.Recordset
        ADOtype = New ADODB.Recordset
        ADOAnswer = New ADODB.Recordset
        adoConnection = New ADODB.Connection
        adoStream1 = New ADODB.Stream
        adoStream2 = New ADODB.Stream
        adoStream3 = New ADODB.Stream
        ADORec2 = New ADODB.Recordset

        ' Start hosted service connection
        Dim svc As New DrareNexLiveServer.Service1SoapClient

        ' open connection to master DB to get company ID
        adoConnection.Open("DSN=" & DSNName)

        sSQL = "SELECT * FROM tblPreferences"
        ADORec2.Open(sSQL, adoConnection, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)
        If Not ADORec2.EOF Then
            ' Reading a field by a name that the recordset lacks raises an error, so the column
            ' list is scanned first to choose between ClientID and EDIEmailAddress.
            For i = 0 To ADORec2.Fields.Count - 1
                If ADORec2.Fields(i).Name = "ClientID" Then
                    includesClientID = True
                    Exit For
                End If
            Next
            ' If tblPreferences has no rows, MoverCompanyID stays 0 and the upload still goes
            ' ahead with 0. Assigning EDIEmailAddress to the Integer converts it, and a value that
            ' is not numeric raises a conversion error that jumps to ErrorHandler.
            If includesClientID = True Then
                'Newer version of DrareNex with ClientID in tblPreferences
                MoverCompanyID = ADORec2.Fields("ClientID").Value
            Else
                'Older version of database without ClientID field in tblPreferences so use EDIEmailAddress instead
                MoverCompanyID = ADORec2.Fields("EDIEmailAddress").Value
            End If
        End If
        ADORec2.Close()
        ADORec2 = Nothing

        ' Each table is saved into its own stream in ADO's XML format. The three streams are read
        ' back as text only after all three recordsets are closed.
        ADORec.Open("SELECT * FROM tblQualityControlQuestion", adoConnection, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)
        ADORec.Save(adoStream1, ADODB.PersistFormatEnum.adPersistXML)
        ADORec.Close()
        ADORec = Nothing

        ADOtype.Open("SELECT * FROM tblQualityControlQuestionType", adoConnection, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)
        ADOtype.Save(adoStream2, ADODB.PersistFormatEnum.adPersistXML)
        ADOtype.Close()
        ADOtype = Nothing

        ADOAnswer.Open("SELECT * FROM tblQualityControlQuestionTypeAnswer", adoConnection, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)
        ADOAnswer.Save(adoStream3, ADODB.PersistFormatEnum.adPersistXML)
        ADOAnswer.Close()
        ADOAnswer = Nothing

        ' ReadText with no count returns the rest of the stream as one string. The three strings
        ' are then sent in a single SetQuestions call together with the identifier.
        QuestionsXML = adoStream1.ReadText()
        TypeXML = adoStream2.ReadText()
        AnswerXML = adoStream3.ReadText()

        ' Call my externally hosted function to pass the recordset XML to my database
        EventLog.WriteEntry("DrareNexLive", "DrareNex Live upload job questions for " & MoverCompanyID.ToString & " response: " & svc.SetQuestions(MoverCompanyID, QuestionsXML, TypeXML, AnswerXML))

        ' This skips the error message on success. Both paths close the connection if it opened.
        GoTo CloseEverything

' Reached from any error after On Error was set, including a failed SetQuestions call. The message
' shows the error's number and source alongside its description.
ErrorHandler:
        MsgBox("DrareNex Live Error reported: " & Err.Description & " (" & Err.Number & " from " & Err.Source & ")")

CloseEverything:
        If adoConnection.State = ADODB.ObjectStateEnum.adStateOpen Then adoConnection.Close()
    End Sub

    ''' <summary>
    ''' Works in three stages that share one connection and one MoverCompanyID: enquiries are added
    ''' to tblClient, quality-control answers are added to tblJobQualityControl, and job comments
    ''' are written into tblJob. The first error stops all remaining stages, and rows already
    ''' updated stay written.
    ''' </summary>
    Sub RunImport(ByVal DSNName As String)

        Dim ADORec As ADODB.Recordset
        Dim ADORec2 As ADODB.Recordset
        Dim ADOQuestion As ADODB.Recordset
        Dim ADORec3 As ADODB.Recordset
        Dim ADOComment As ADODB.Recordset
        Dim ADORec4 As ADODB.Recordset

        Dim adoConnection As ADODB.Connection
        Dim sSQL As String
        Dim MoverCompanyID As Integer
        Dim CompanyID As Integer
        Dim includesClientID As Boolean

        Dim XMLOUT As String

        On Error GoTo ErrorHandler

        ' Start hosted service connection
        Dim svc As New DrareNexLiveServer.Service1SoapClient

        ' open connection to master DB
        adoConnection = New ADODB.Connection
        ' The connection string names only the DSN, so the driver, database and credentials all
        ' come from that data source's configuration.
        adoConnection.Open("DSN=" & DSNName)

        ' Get the mover company ID
        ADORec2 = New ADODB.Recordset

        sSQL = "SELECT * FROM tblPreferences"
        ADORec2.Open(sSQL, adoConnection, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)
        ' With no preferences row, MoverCompanyID stays 0, and the service is still asked for data
        ' for 0.
        If Not ADORec2.EOF Then
            For i = 0 To ADORec2.Fields.Count - 1
                If ADORec2.Fields(i).Name = "ClientID" Then
                    includesClientID = True
                    Exit For
                End If
            Next
            If includesClientID = True Then
                'Newer version of DrareNex with ClientID in tblPreferences
                MoverCompanyID = ADORec2.Fields("ClientID").Value
            Else
                'Older version of database without ClientID field in tblPreferences so use EDIEmailAddress instead
                MoverCompanyID = ADORec2.Fields("EDIEmailAddress").Value
            End If
        End If

        ADORec2.Close()
        ADORec2 = Nothing

        EventLog.WriteEntry("DrareNexLive", "DrareNex Live import run for MoverCompanyID: " & MoverCompanyID.ToString)

        ADORec3 = New ADODB.Recordset
        sSQL = "SELECT CompanyID FROM tblCompany"
        ADORec3.Open(sSQL, adoConnection, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)
        ' Only the first tblCompany row is read. If the table is empty, CompanyID stays 0 and
        ' every imported client is given 0.
        If Not ADORec3.EOF Then
            CompanyID = ADORec3.Fields("CompanyID").Value
        End If
        ADORec3.Close()
        ADORec3 = Nothing

        ' Call my externally hosted function to extract an ADO Recordset’s XML
        XMLOUT = svc.GetEnquiries(MoverCompanyID)

        ' Now convert the XML I get back into a recordset
        ADORec = RecordsetFromXMLString(XMLOUT)

        ADORec2 = New ADODB.Recordset
        ' Opened with a keyset cursor and optimistic locking so that AddNew and Update can append
        ' rows; existing rows are read but never changed.
        ADORec2.Open("SELECT * FROM tblClient", adoConnection, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)

        ' Not binds to the Is test, and AndAlso stops before EOF is read, so a Nothing result from
        ' a failed XML parse skips the loop without an error.
        Do While Not ADORec Is Nothing AndAlso ADORec.EOF = False  'Loop through export records

            ' Each service row becomes one new tblClient row. No existing row is looked up first,
            ' so a row the service returns twice is inserted twice.
            ADORec2.AddNew()
            ' Taken from the local tblCompany lookup, not from the service row.
            ADORec2.Fields("CompanyID").Value = CompanyID
            ADORec2.Fields("CompanyName").Value = ADORec.Fields("CompanyName").Value
            ADORec2.Fields("Title").Value = ADORec.Fields("Title").Value
            ADORec2.Fields("FirstName").Value = ADORec.Fields("FirstName").Value
            ADORec2.Fields("Surname").Value = ADORec.Fields("Surname").Value
            ADORec2.Fields("Position").Value = ADORec.Fields("Position").Value
            ADORec2.Fields("Address1").Value = ADORec.Fields("Address1").Value
            ADORec2.Fields("Address2").Value = ADORec.Fields("Address2").Value
            ADORec2.Fields("Address3").Value = ADORec.Fields("Address3").Value
            ADORec2.Fields("Address4").Value = ADORec.Fields("Address4").Value
            ADORec2.Fields("Postcode").Value = ADORec.Fields("Postcode").Value
            ADORec2.Fields("CountryID").Value = ADORec.Fields("CountryID").Value

            ADORec2.Fields("Zone").Value = ADORec.Fields("Zone").Value
            ADORec2.Fields("Telephone").Value = ADORec.Fields("Telephone").Value
            ADORec2.Fields("Mobile").Value = ADORec.Fields("Mobile").Value
            ADORec2.Fields("Email").Value = ADORec.Fields("Email").Value
            ADORec2.Fields("Fax").Value = ADORec.Fields("Fax").Value
            ADORec2.Fields("BuildingType").Value = ADORec.Fields("BuildingType").Value
            ADORec2.Fields("Access").Value = ADORec.Fields("Access").Value
            ADORec2.Fields("Parking").Value = ADORec.Fields("Parking").Value
            ' The service column is Directions and the local column is DirectionNotes; the
            ' delivery pair at DDirections and DDirectionNotes is mapped the same way.
            ADORec2.Fields("DirectionNotes").Value = ADORec.Fields("Directions").Value
            ADORec2.Fields("EnquiryNotes").Value = ADORec.Fields("EnquiryNotes").Value
            ADORec2.Fields("EntryDate").Value = ADORec.Fields("EntryDate").Value

            ADORec2.Fields("RemovalPackDate").Value = ADORec.Fields("RemovalPackDate").Value
            ADORec2.Fields("RemovalDate").Value = ADORec.Fields("RemovalDate").Value
            ADORec2.Fields("RemovalDeliveryDate").Value = ADORec.Fields("RemovalDeliveryDate").Value
            ADORec2.Fields("RemovalPeriod").Value = ADORec.Fields("RemovalPeriod").Value
            ADORec2.Fields("DCompanyName").Value = ADORec.Fields("DCompanyname").Value
            ADORec2.Fields("DTitle").Value = ADORec.Fields("DTitle").Value
            ADORec2.Fields("DFirstName").Value = ADORec.Fields("DFirstName").Value
            ADORec2.Fields("DSurname").Value = ADORec.Fields("DSurname").Value
            ADORec2.Fields("DPosition").Value = ADORec.Fields("DPosition").Value
            ADORec2.Fields("DAddress1").Value = ADORec.Fields("DAddress1").Value
            ADORec2.Fields("DAddress2").Value = ADORec.Fields("DAddress2").Value
            ADORec2.Fields("DAddress3").Value = ADORec.Fields("DAddress3").Value
            ADORec2.Fields("DAddress4").Value = ADORec.Fields("DAddress4").Value
            ADORec2.Fields("DPostcode").Value = ADORec.Fields("DPostcode").Value
            ADORec2.Fields("DTelephone").Value = ADORec.Fields("DTelephone").Value
            ADORec2.Fields("DMobile").Value = ADORec.Fields("DMobile").Value
            ADORec2.Fields("DEmail").Value = ADORec.Fields("DEmail").Value
            ADORec2.Fields("DFax").Value = ADORec.Fields("DFax").Value
            ADORec2.Fields("DBuildingType").Value = ADORec.Fields("DBuildingType").Value
            ADORec2.Fields("DAccess").Value = ADORec.Fields("DAccess").Value
            ADORec2.Fields("DParking").Value = ADORec.Fields("DParking").Value
            ADORec2.Fields("DDirectionNotes").Value = ADORec.Fields("DDirections").Value

            ADORec2.Fields("ParentRefNumber").Value = ADORec.Fields("ParentRefNumber").Value
            ADORec2.Fields("TaxNumber").Value = ADORec.Fields("TaxNumber").Value
            ADORec2.Fields("ClientSourceID").Value = ADORec.Fields("ClientSourceID").Value

            ' A constraint or type failure here jumps to ErrorHandler. That skips the remaining
            ' client rows and both later stages.
            ADORec2.Update()

            ' A null field comes back as DBNull, whose ToString is empty, so the log entry is
            ' still written with a blank part.
            EventLog.WriteEntry("DrareNexLive", "DrareNex Live imported Client " & ADORec.Fields("Title").Value.ToString & " " & ADORec.Fields("Firstname").Value.ToString & " " & ADORec.Fields("Surname").Value.ToString)

            ADORec.MoveNext()
        Loop
        ' The loop may never have run because ADORec is Nothing, so the close is guarded.
        If Not ADORec Is Nothing Then ADORec.Close()
        ADORec = Nothing

        ADORec2.Close()

        ' Now do the quality control questions
        XMLOUT = svc.GetQuestions(MoverCompanyID)
        ' Nothing here, from empty or unreadable XML, skips the whole quality-control stage.
        ADOQuestion = RecordsetFromXMLString(XMLOUT)

        ADORec3 = New ADODB.Recordset
        ' Opened whether or not any answers arrived, and closed after the If block in either case.
        ADORec3.Open("SELECT * FROM tblJobQualityControl", adoConnection, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)

        If Not ADOQuestion Is Nothing Then
            Do While ADOQuestion.EOF = False
                ' The new row stays pending in ADORec3 while tblJob is updated through a separate
                ' recordset; its fields are filled and saved after that update.
                ADORec3.AddNew()

                'Update tblJob flagging QualityProcessed 
                ADORec4 = New ADODB.Recordset
                ' CLng makes JobID a whole number before it goes into the SQL text, rounding
                ' halves to even, so 2.5 becomes 2. A null or non-numeric JobID raises a
                ' conversion error instead.
                ADORec4.Open("SELECT JobID, QualityProcessed FROM tblJob WHERE JobID = " & CLng(ADOQuestion.Fields("JobID").Value), adoConnection, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)
                ' If no tblJob row matches, the flag is skipped, but the quality-control row is
                ' still added below.
                If Not ADORec4.EOF Then
                    ' -1 is the numeric value VB uses for True.
                    ADORec4.Fields("QualityProcessed").Value = -1
                    ADORec4.Update()
                End If
                ADORec4.Close()

                ADORec3.Fields("JobID").Value = ADOQuestion.Fields("JobID").Value
                ADORec3.Fields("JobQualityControlQuestion").Value = ADOQuestion.Fields("JobQualityControlQuestion").Value
                ADORec3.Fields("JobQualityControlAnswer").Value = ADOQuestion.Fields("JobQualityControlAnswer").Value
                ADORec3.Fields("JobQualityControlAnswerScore").Value = ADOQuestion.Fields("JobQualityControlAnswerScore").Value
                ADORec3.Update()

                EventLog.WriteEntry("DrareNexLive", "DrareNex Live imported Job ID: " & ADOQuestion.Fields("JobID").Value.ToString)

                ADOQuestion.MoveNext()
            Loop
            ADOQuestion.Close()
            ADOQuestion = Nothing

        End If
        ADORec3.Close()

        ' Now do the related comments
        XMLOUT = svc.GetJobComment(MoverCompanyID)
        ' Same pattern as the questions stage: a Nothing result skips the comments entirely.
        ADOComment = RecordsetFromXMLString(XMLOUT)

        If Not ADOComment Is Nothing Then
            Do While ADOComment.EOF = False

                ADORec4 = New ADODB.Recordset
                ADORec4.Open("SELECT JobID, QualityClientFeedback FROM tblJob WHERE JobID = " & CLng(ADOComment.Fields("JobID").Value), adoConnection, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)
                If Not ADORec4.EOF Then
                    ' ToString on a DBNull comment gives an empty string, so a null comment
                    ' overwrites the existing feedback with empty text.
                    ADORec4.Fields("QualityClientFeedback").Value = ADOComment.Fields("Comments").Value.ToString
                    ADORec4.Update()
                End If
                ADORec4.Close()

                EventLog.WriteEntry("DrareNexLive", "DrareNex Live imported Job Comments ID: " & ADOComment.Fields("JobID").Value.ToString)

                ADOComment.MoveNext()
            Loop
            ADOComment.Close()
            ADOComment = Nothing
        End If

        ' Skips the error message on success, so that both paths meet at the close.
        GoTo Closedb

ErrorHandler:

        ' Any error in any stage lands here. Inserts and updates already saved are not undone,
        ' because no transaction is used.
        MsgBox("DrareNex Live Error reported: " & Err.Description & " (" & Err.Number & " from " & Err.Source & ")")

Closedb:
        ' Closing only an open connection avoids a second error in this final step when Open had
        ' failed.
        If adoConnection.State = ADODB.ObjectStateEnum.adStateOpen Then adoConnection.Close()
    End Sub
    ''' <summary>
    ''' Builds a recordset from ADO persisted XML held in a string. It returns Nothing when any step
    ''' inside the Try throws, for example on empty or malformed XML, so callers test for Nothing
    ''' before reading.
    ''' </summary>
    Public Function RecordsetFromXMLString(ByVal sXML As String) As ADODB.Recordset
        'Generate ADO recordset from XML string
        Dim adoPrimaryRS As ADODB.Recordset
        Dim adoStream As ADODB.Stream
        adoPrimaryRS = New ADODB.Recordset

        Try
            '1. Put the XML into a stream
            adoStream = New ADODB.Stream
            ' Open with no source gives an empty in-memory stream, which WriteText can fill.
            adoStream.Open()
            adoStream.WriteText(sXML)
            ' WriteText leaves the position at the end, so it is reset to 0 for Recordset.Open to
            ' read the XML from its start.
            adoStream.Position = 0
            '2. Open a datasource with that stream
            adoPrimaryRS.Open(adoStream, , ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockReadOnly)
            '3. Close and disconnect
            adoStream.Close()
            adoStream = Nothing
        Catch ex As Exception
            ' The exception is dropped, so a bad reply gives no message here and the caller's
            ' stage simply does nothing.
            Return Nothing
        End Try
        Return adoPrimaryRS
    End Function

End Class
