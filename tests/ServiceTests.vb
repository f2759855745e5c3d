' The Windows service's jobs, through its own members as ServiceBase calls them.
<TestFixture>
Public Class ServiceTests

    ''' <summary>
    ''' Finds a non-public instance method by name through reflection and runs it on the service, so
    ''' that OnStart, OnStop and Timer_Elapsed run as ServiceBase would run them. Args become the
    ''' method's parameter list, so a single String() parameter has to be wrapped in an Object
    ''' array.
    ''' </summary>
    Private Shared Sub Invoke(ByVal Service As DrareNexLiveLinker.DrareNexLiveLinker, ByVal Member As String, ByVal ParamArray Args As Object())
        GetType(DrareNexLiveLinker.DrareNexLiveLinker).GetMethod(Member, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Service, Args)
    End Sub

    ''' <summary>
    ''' Reads the non-public Timer property through reflection. The tests use it to check whether
    ''' the service left its timer on, and to switch the timer off themselves.
    ''' </summary>
    Private Shared Function Timer(ByVal Service As DrareNexLiveLinker.DrareNexLiveLinker) As Timers.Timer
        Return GetType(DrareNexLiveLinker.DrareNexLiveLinker).GetProperty("Timer", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Service)
    End Function

    ' The messages of Mono's local event log, one file an entry, oldest first.
    Private Shared Function Logged() As String()
        ' MONO_EVENTLOG_TYPE is expected in the form "local:" followed by a folder. The prefix is
        ' cut off by its length, and the log's own folder "DrareNexLiveLog" is added to the rest.
        Dim Folder As String = IO.Path.Combine(Environment.GetEnvironmentVariable("MONO_EVENTLOG_TYPE").Substring("local:".Length), "DrareNexLiveLog")
        ' Before anything has been logged there is no folder, and an empty array makes the tests'
        ' Before count zero.
        If Not IO.Directory.Exists(Folder) Then Return {}
        ' Files are ordered by the number in their name rather than as text, so "10.log" comes
        ' after "9.log". The message is the last line of each file, with trailing NUL characters
        ' trimmed.
        Return (From File In IO.Directory.GetFiles(Folder, "*.log") Order By CInt(IO.Path.GetFileNameWithoutExtension(File))
                Select IO.File.ReadAllLines(File).Last().TrimEnd(Chr(0))).ToArray()
    End Function

    <Test>
    Public Sub StartUploadsTheQuestionsAndSwitchesTheTimerOn()
        ' Reset leaves mover company 5 in tblPreferences and tblCompany, so 5 is the
        ' MoverCompanyID the service works as.
        Db.Reset(5)
        Db.Scalar("INSERT INTO tblQualityControlQuestion (QualityControlQuestion) VALUES ('Were the packers on time?')")
        Using Live As New LiveStandIn("")
            Dim Service As New DrareNexLiveLinker.DrareNexLiveLinker
            ' The log keeps entries from earlier tests, so only entries after this count are
            ' checked.
            Dim Before As Integer = Logged().Length

            ' OnStart's one String() parameter is passed as the single element of the Object
            ' array.
            Invoke(Service, "OnStart", New Object() {New String() {}})

            ' Single fails the test unless exactly one Questions row for mover 5 was kept.
            Dim Kept As DataRow = Live.Data().Tables("Questions").Select("MoverCompanyID = 5").Single()
            StringAssert.Contains("Were the packers on time?", Kept("QuestionsXML"))
            Dim Lines As String() = Logged().Skip(Before).ToArray()
            ' The start message must be the first new entry, which puts it ahead of the upload's
            ' response line.
            StringAssert.StartsWith("DrareNex Live service started", Lines(0))
            Assert.IsTrue(Lines.Any(Function(l) l.StartsWith("DrareNex Live upload job questions for 5 response: Kept")))
            Assert.IsTrue(Timer(Service).Enabled)
            Timer(Service).Enabled = False
        End Using
    End Sub

    <Test>
    Public Sub TickImportsAndLogsEachClientWithItsNewClientID()
        Db.Reset(5)
        ' A job already marked processed: setting the flag again changes nothing and must not stop the import.
        Db.Scalar("INSERT INTO tblJob (JobRefID, QualityProcessed) VALUES ('R2', 1)")
        ' Reset emptied tblJob, so MAX(JobID) is the identity of the row just inserted.
        Dim JobID As Integer = Db.Scalar("SELECT MAX(JobID) FROM tblJob")
        ' One enquiry for mover 5, plus an answer and a comment that are both keyed to the local
        ' job's JobID.
        Using Live As New LiveStandIn(
            "<Enquiries><MoverCompanyID>5</MoverCompanyID><FirstName>Ann</FirstName><Surname>Lee</Surname><DCompanyName>Lee Ltd</DCompanyName><DFirstName>Ken</DFirstName></Enquiries>" &
            "<Answers><MoverCompanyID>5</MoverCompanyID><JobID>" & JobID & "</JobID><JobQualityControlAnswer>No</JobQualityControlAnswer></Answers>" &
            "<Comments><MoverCompanyID>5</MoverCompanyID><JobID>" & JobID & "</JobID><Comments>Fine</Comments></Comments>")
            Dim Service As New DrareNexLiveLinker.DrareNexLiveLinker
            Dim Before As Integer = Logged().Length

            ' Timer_Elapsed is given Nothing for both its sender and its event arguments.
            Invoke(Service, "Timer_Elapsed", Nothing, Nothing)

            ' The database assigns ClientID, so the client is found by its imported fields, and
            ' the log line must carry that same ID.
            Dim ClientID As Integer = Db.Scalar("SELECT ClientID FROM tblClient WHERE Surname = 'Lee' AND DCompanyName = 'Lee Ltd' AND DFirstName = 'Ken'")
            CollectionAssert.Contains(Logged().Skip(Before).ToArray(), "DrareNex Live imported Client ID " & ClientID & " - Ann Lee")
            Assert.AreEqual("No", Db.Scalar("SELECT JobQualityControlAnswer FROM tblJobQualityControl WHERE JobID = ?", JobID))
            Assert.AreEqual("Fine", Db.Scalar("SELECT QualityClientFeedback FROM tblJob WHERE JobID = ?", JobID))
            ' The timer is checked after the tick, so the handler has to leave it running when it
            ' returns.
            Assert.IsTrue(Timer(Service).Enabled)
            Timer(Service).Enabled = False
        End Using
    End Sub

    <Test>
    Public Sub AFailedImportOrJobSynchronisationIsLoggedAndReturns()
        Db.Reset(5)
        ' A local internet job is in the database when the second RunImport runs.
        Db.Scalar("INSERT INTO tblJob (JobRefID, Surname, InternetJob) VALUES ('L1', 'Local', 1)")
        Dim Service As New DrareNexLiveLinker.DrareNexLiveLinker
        Dim Before As Integer = Logged().Length

        ' A data source that will not open, then one whose web service is not running.
        Service.RunImport("DrareNexSQLGone")
        Service.RunImport("DrareNexSQL")

        Dim Lines As String() = Logged().Skip(Before).ToArray()
        ' Only the first new entry is tied to the data source that would not open. The
        ' synchronisation error only has to appear somewhere after it.
        StringAssert.StartsWith("DrareNex Live Error reported: ", Lines(0))
        Assert.IsTrue(Lines.Any(Function(l) l.StartsWith("DrareNex Live error synchronising jobs details: ")))
    End Sub

    <Test>
    Public Sub StopSwitchesTheTimerOff()
        Dim Service As New DrareNexLiveLinker.DrareNexLiveLinker
        Timer(Service).Enabled = True

        Invoke(Service, "OnStop")

        Assert.IsFalse(Timer(Service).Enabled)
    End Sub

    <Test>
    Public Sub ConnectionStringComesFromTheDataSourcesRegistryValues()
        Assert.AreEqual("Server=localhost; Database=DrareNexSQL;Trusted_Connection=True;", DrareNexLiveLinker.DrareNexLiveLinker.DBMLConnectionString("DrareNexSQL"))
        ' For an unknown source, both the server and the database fall back to "NotFound" instead
        ' of raising an error.
        Assert.AreEqual("Server=NotFound; Database=NotFound;Trusted_Connection=True;", DrareNexLiveLinker.DrareNexLiveLinker.DBMLConnectionString("NoSuchSource"))
    End Sub

    <Test>
    Public Sub TickSendsALocalInternetJobOnce()
        Db.Reset(5)
        Db.Scalar("INSERT INTO tblJob (JobRefID, Surname, InternetJob) VALUES ('L1', 'Local', 1)")
        Dim JobID As Integer = Db.Scalar("SELECT MAX(JobID) FROM tblJob")
        Using Live As New LiveStandIn("")
            Dim Service As New DrareNexLiveLinker.DrareNexLiveLinker

            Invoke(Service, "Timer_Elapsed", Nothing, Nothing)
            ' There are two ticks but only one row on the service, so the second tick must not
            ' send the job again.
            Invoke(Service, "Timer_Elapsed", Nothing, Nothing)

            Dim Jobs As DataRow() = Live.Data().Tables("Jobs").Select()
            Assert.AreEqual(1, Jobs.Length)
            ' DataSet.ReadXml without a schema reads every column as a string, so the mover and
            ' JobID values are compared as text.
            Assert.AreEqual("5", Jobs(0)("MoverIDOrigin"))
            Assert.AreEqual(JobID.ToString(), Jobs(0)("JobIDOrigin"))
            Assert.AreEqual("Local", Jobs(0)("Surname"))
            Timer(Service).Enabled = False
        End Using
    End Sub

    <Test>
    Public Sub TickMakesALocalJobForAServiceJobOfThisMoverAndSendsItsSectionBack()
        Db.Reset(5)
        ' A job from mover 7 (its job 30) is addressed to mover 5 and has no JobIDDestination yet.
        Using Live As New LiveStandIn("<Jobs><JobID>1</JobID><MoverIDOrigin>7</MoverIDOrigin><JobIDOrigin>30</JobIDOrigin><MoverIDDestination>5</MoverIDDestination>" &
                                      "<Surname>Far</Surname><Duty>12.5</Duty></Jobs>")
            Dim Service As New DrareNexLiveLinker.DrareNexLiveLinker

            Invoke(Service, "Timer_Elapsed", Nothing, Nothing)

            Dim JobID As Integer = Db.Scalar("SELECT JobID FROM tblJob WHERE Surname = 'Far' AND Duty = 12.5")
            ' The first tick creates the local job and writes its JobID back as JobIDDestination.
            Assert.AreEqual(JobID.ToString(), Live.Data().Tables("Jobs").Rows(0)("JobIDDestination"))
            ' A local change between ticks: the second tick must send C9 back without creating a
            ' second local job.
            Db.Scalar("UPDATE tblJob SET ClearedReferenceNo = 'C9'")

            Invoke(Service, "Timer_Elapsed", Nothing, Nothing)

            Assert.AreEqual(1, Db.Scalar("SELECT COUNT(*) FROM tblJob"))
            Assert.AreEqual("C9", Live.Data().Tables("Jobs").Rows(0)("ClearedReferenceNo"))
            Timer(Service).Enabled = False
        End Using
    End Sub

    <Test>
    Public Sub TickWritesTheOtherMoversSectionsIntoALinkedJob()
        Db.Reset(5)
        Db.Scalar("INSERT INTO tblJob (Surname, Duty) VALUES ('Old', 3)")
        Dim JobID As Integer = Db.Scalar("SELECT MAX(JobID) FROM tblJob")
        ' Here JobIDDestination already names the local job, so the tick updates that job rather
        ' than creating one.
        Using Live As New LiveStandIn("<Jobs><JobID>1</JobID><MoverIDOrigin>7</MoverIDOrigin><JobIDOrigin>30</JobIDOrigin><MoverIDDestination>5</MoverIDDestination>" &
                                      "<JobIDDestination>" & JobID & "</JobIDDestination><Surname>New</Surname><Vessel>Ship</Vessel><Duty>12.5</Duty></Jobs>")
            Dim Service As New DrareNexLiveLinker.DrareNexLiveLinker

            Invoke(Service, "Timer_Elapsed", Nothing, Nothing)

            Assert.AreEqual("New", Db.Scalar("SELECT Surname FROM tblJob WHERE JobID = ?", JobID))
            Assert.AreEqual("Ship", Db.Scalar("SELECT Vessel FROM tblJob WHERE JobID = ?", JobID))
            ' Surname and Vessel come from the other mover, but Duty stays 3 locally and
            ' overwrites the service's 12.5.
            Assert.AreEqual(3D, Db.Scalar("SELECT Duty FROM tblJob WHERE JobID = ?", JobID))
            Assert.AreEqual("3", Live.Data().Tables("Jobs").Rows(0)("Duty"))
            Timer(Service).Enabled = False
        End Using
    End Sub

End Class
