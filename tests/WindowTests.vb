' The Windows Forms program's jobs, through the form's own code.
<TestFixture>
Public Class WindowTests

    <Test>
    Public Sub RecordsetFromXMLStringReadsAdoXmlAndGivesNothingForOtherText()
        Dim Form As New WindowsApplication1.DrareNexLive
        Dim Xml As String = "<xml xmlns:s='uuid:BDC6E3F0-6DA3-11d1-A2A3-00AA00C14882' xmlns:dt='uuid:C2F41010-65B3-11d1-A29F-00AA00C14882' xmlns:rs='urn:schemas-microsoft-com:rowset' xmlns:z='#RowsetSchema'>" &
            "<s:Schema id='RowsetSchema'><s:ElementType name='row' content='eltOnly'>" &
            "<s:AttributeType name='JobID' rs:number='1'><s:datatype dt:type='int' dt:maxLength='4'/></s:AttributeType>" &
            "<s:AttributeType name='Comments' rs:number='2'><s:datatype dt:type='string' dt:maxLength='255'/></s:AttributeType>" &
            "<s:extends type='rs:rowbase'/></s:ElementType></s:Schema>" &
            "<rs:data><z:row JobID='7' Comments='Careful packers'/><z:row JobID='9'/></rs:data></xml>"

        Dim Rs As ADODB.Recordset = Form.RecordsetFromXMLString(Xml)

        Assert.AreEqual(2, Rs.Fields.Count)
        Assert.AreEqual("Comments", Rs.Fields(1).Name)
        Assert.AreEqual(7, Rs.Fields("JobID").Value)
        Assert.AreEqual("Careful packers", Rs.Fields("Comments").Value)
        Rs.MoveNext()
        Assert.AreEqual(9, Rs.Fields("JobID").Value)
        Assert.AreEqual(DBNull.Value, Rs.Fields("Comments").Value)
        Rs.MoveNext()
        Assert.IsTrue(Rs.EOF)

        Assert.IsNull(Form.RecordsetFromXMLString("<html><body>Service unavailable</body></html>"))
        Assert.IsNull(Form.RecordsetFromXMLString("not xml"))
    End Sub

End Class
