' The Windows Forms program's jobs, through the form's own code.
<TestFixture>
Public Class WindowTests

    <Test>
    Public Sub RecordsetFromXMLStringReadsAdoXmlAndGivesNothingForOtherText()
        ' The form is never shown, and its methods are called directly.
        Dim Form As New WindowsApplication1.DrareNexLive
        ' This is a recordset in ADO's XML persistence format. The schema numbers JobID (int) 1
        ' and Comments (string) 2, and rs:data holds two rows, the second without Comments.
        Dim Xml As String = "<xml xmlns:s='uuid:BDC6E3F0-6DA3-11d1-A2A3-00AA00C14882' xmlns:dt='uuid:C2F41010-65B3-11d1-A29F-00AA00C14882' xmlns:rs='urn:schemas-microsoft-com:rowset' xmlns:z='#RowsetSchema'>" &
            "<s:Schema id='RowsetSchema'><s:ElementType name='row' content='eltOnly'>" &
            "<s:AttributeType name='JobID' rs:number='1'><s:datatype dt:type='int' dt:maxLength='4'/></s:AttributeType>" &
            "<s:AttributeType name='Comments' rs:number='2'><s:datatype dt:type='string' dt:maxLength='255'/></s:AttributeType>" &
            "<s:extends type='rs:rowbase'/></s:ElementType></s:Schema>" &
            "<rs:data><z:row JobID='7' Comments='Careful packers'/><z:row JobID='9'/></rs:data></xml>"

        Dim Rs As ADODB.Recordset = Form.RecordsetFromXMLString(Xml)

        Assert.AreEqual(2, Rs.Fields.Count)
        ' Field order follows rs:number, so Comments is Fields(1).
        Assert.AreEqual("Comments", Rs.Fields(1).Name)
        Assert.AreEqual(7, Rs.Fields("JobID").Value)
        Assert.AreEqual("Careful packers", Rs.Fields("Comments").Value)
        Rs.MoveNext()
        Assert.AreEqual(9, Rs.Fields("JobID").Value)
        ' An attribute missing from a row reads back as DBNull.
        Assert.AreEqual(DBNull.Value, Rs.Fields("Comments").Value)
        Rs.MoveNext()
        Assert.IsTrue(Rs.EOF)

        ' Both an HTML page and plain text give Nothing instead of an exception.
        Assert.IsNull(Form.RecordsetFromXMLString("<html><body>Service unavailable</body></html>"))
        Assert.IsNull(Form.RecordsetFromXMLString("not xml"))
    End Sub

    <Test>
    Public Sub RunImportBringsInEnquiriesAnswersAndCommentsOnce()
        Db.Reset(5)
        ' This is the identity of the one company Reset inserts, and the imported clients are
        ' counted under it.
        Dim CompanyID As Integer = Db.Scalar("SELECT CompanyID FROM tblCompany")
        Db.Scalar("INSERT INTO tblJob (JobRefID) VALUES ('R1')")
        Dim JobID As Integer = Db.Scalar("SELECT MAX(JobID) FROM tblJob")
        ' Two enquiries are for mover 5 and one is for mover 6. The answer and the comment are
        ' keyed to the local job.
        Using Live As New LiveStandIn(
            "<Enquiries><MoverCompanyID>5</MoverCompanyID><FirstName>Ann</FirstName><Surname>Lee</Surname><DFirstName>Ken</DFirstName><EntryDate>2026-12-01T00:00:00</EntryDate><Directions>By the church</Directions></Enquiries>" &
            "<Enquiries><MoverCompanyID>5</MoverCompanyID><FirstName>Bob</FirstName><Surname>Ray</Surname></Enquiries>" &
            "<Enquiries><MoverCompanyID>6</MoverCompanyID><FirstName>Not</FirstName><Surname>Ours</Surname></Enquiries>" &
            "<Answers><MoverCompanyID>5</MoverCompanyID><JobID>" & JobID & "</JobID><JobQualityControlQuestion>On time?</JobQualityControlQuestion><JobQualityControlAnswer>Yes</JobQualityControlAnswer><JobQualityControlAnswerScore>9</JobQualityControlAnswerScore></Answers>" &
            "<Comments><MoverCompanyID>5</MoverCompanyID><JobID>" & JobID & "</JobID><Comments>Careful with the piano</Comments></Comments>")
            Dim Form As New WindowsApplication1.DrareNexLive

            Form.RunImport("DrareNexSQL")

            ' A count of 2 under this company shows that mover 6's enquiry was not imported.
            Assert.AreEqual(2, Db.Scalar("SELECT COUNT(*) FROM tblClient WHERE CompanyID = ?", CompanyID))
            Assert.AreEqual("By the church", Db.Scalar("SELECT DirectionNotes FROM tblClient WHERE Surname = 'Lee'"))
            ' The EntryDate text from the service is stored as a Date, and Directions lands in
            ' DirectionNotes.
            Assert.AreEqual(New Date(2026, 12, 1), Db.Scalar("SELECT EntryDate FROM tblClient WHERE Surname = 'Lee'"))
            Assert.AreEqual("Ken", Db.Scalar("SELECT DFirstName FROM tblClient WHERE Surname = 'Lee'"))
            Assert.AreEqual(1, Db.Scalar("SELECT COUNT(*) FROM tblClient WHERE Surname = 'Ray'"))
            Assert.AreEqual(9, Db.Scalar("SELECT JobQualityControlAnswerScore FROM tblJobQualityControl WHERE JobID = ? AND JobQualityControlAnswer = 'Yes'", JobID))
            Assert.AreEqual(True, Db.Scalar("SELECT QualityProcessed FROM tblJob WHERE JobID = ?", JobID))
            Assert.AreEqual("Careful with the piano", Db.Scalar("SELECT QualityClientFeedback FROM tblJob WHERE JobID = ?", JobID))

            Form.RunImport("DrareNexSQL")

            Assert.AreEqual(2, Db.Scalar("SELECT COUNT(*) FROM tblClient"))
            Assert.AreEqual(1, Db.Scalar("SELECT COUNT(*) FROM tblJobQualityControl"))
        End Using
    End Sub

    <Test>
    Public Sub RunImportOnADataSourceThatWillNotOpenShowsTheErrorAndReturns()
        ' The message box runs a loop of its own on this thread, in which this timer closes it.
        Dim Boxes As Integer
        ' A Windows.Forms.Timer only ticks through a message loop on this thread. While RunImport
        ' waits, the modal box supplies that loop.
        Dim Closer As New Windows.Forms.Timer With {.Interval = 200}
        AddHandler Closer.Tick, Sub()
                                    ' OpenForms is copied to an array first because closing a form
                                    ' removes it from the collection during the loop.
                                    For Each Box As Windows.Forms.Form In Windows.Forms.Application.OpenForms.Cast(Of Windows.Forms.Form).ToArray()
                                        Boxes += 1
                                        Box.Close()
                                    Next
                                End Sub
        Closer.Start()
        Dim Form As New WindowsApplication1.DrareNexLive

        Form.RunImport("DrareNexSQLGone")

        Closer.Stop()
        ' Exactly one form was closed, so the error was shown once and RunImport then returned.
        Assert.AreEqual(1, Boxes)
    End Sub

    <Test>
    Public Sub QuestionsToXmlUploadsTheThreeTablesAsAdoXml()
        Db.Reset(5)
        Db.Scalar("INSERT INTO tblQualityControlQuestion (QualityControlQuestion) VALUES ('Were the packers on time?')")
        Db.Scalar("INSERT INTO tblQualityControlQuestionType (QualityControlQuestionType) VALUES ('Yes or no')")
        ' Two answer rows are inserted, 'Yes' first and 'No' second.
        Db.Scalar("INSERT INTO tblQualityControlQuestionTypeAnswer (QualityControlQuestionTypeAnswer) VALUES ('Yes'), ('No')")
        Using Live As New LiveStandIn("")
            Dim Form As New WindowsApplication1.DrareNexLive

            Form.QuestionsToXml("DrareNexSQL")

            Dim Kept As DataRow = Live.Data().Tables("Questions").Select("MoverCompanyID = 5").Single()
            ' Each uploaded column holds an ADO XML string, which is read back with the
            ' RecordsetFromXMLString tested above.
            Dim Questions As ADODB.Recordset = Form.RecordsetFromXMLString(Kept("QuestionsXML"))
            Assert.AreEqual("Were the packers on time?", Questions.Fields("QualityControlQuestion").Value)
            Assert.AreEqual("Yes or no", Form.RecordsetFromXMLString(Kept("QuestionTypesXML")).Fields("QualityControlQuestionType").Value)
            Dim Answers As ADODB.Recordset = Form.RecordsetFromXMLString(Kept("AnswersTypeXML"))
            ' This moves past 'Yes' to the second answer row.
            Answers.MoveNext()
            Assert.AreEqual("No", Answers.Fields("QualityControlQuestionTypeAnswer").Value)
        End Using
    End Sub

End Class
