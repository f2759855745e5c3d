' What the tests share: the DrareNexSQL database, and the web-service stand-in on a data file.
Public Module Db
    Public Function Connect() As OdbcConnection
        Dim Connection As New OdbcConnection("DSN=DrareNexSQL")
        Connection.Open()
        Return Connection
    End Function

    ' Runs SQL whose ? take the values in order, and gives the first value of its first row.
    Public Function Scalar(ByVal Sql As String, ByVal ParamArray Values As Object()) As Object
        Using Connection As OdbcConnection = Connect(), Command As New OdbcCommand(Sql, Connection)
            For Each Value As Object In Values
                Command.Parameters.AddWithValue("", Value)
            Next
            Return Command.ExecuteScalar()
        End Using
    End Function

    ' Empties every table and gives this mover the preferences and company that both programs read.
    Public Sub Reset(ByVal MoverCompanyID As Integer)
        For Each Table As String In {"tblPreferences", "tblCompany", "tblAgent", "tblClient", "tblJob", "tblJobQualityControl", "tblQualityControlQuestion", "tblQualityControlQuestionType", "tblQualityControlQuestionTypeAnswer"}
            Scalar("DELETE FROM " & Table)
        Next
        Scalar("INSERT INTO tblPreferences (ClientID) VALUES (?)", MoverCompanyID)
        Scalar("INSERT INTO tblCompany (CompanyName, DrareNexCompanyID) VALUES ('Removals Ltd', ?)", MoverCompanyID)
    End Sub
End Module

' The web-service stand-in, started on a data file of its own that the test can read back.
Public Class LiveStandIn
    Implements IDisposable

    Public ReadOnly DataFile As String = IO.Path.GetTempFileName()
    Private ReadOnly Process As Process

    Public Sub New(ByVal DataXml As String)
        IO.File.WriteAllText(DataFile, "<DrareNexLive>" & DataXml & "</DrareNexLive>")
        Dim Exe As String = IO.Path.Combine(TestContext.CurrentContext.TestDirectory, "../../../../stubs/DrareNexLiveService/bin/Debug/net48/DrareNexLiveService.exe")
        Process = Process.Start("mono", """" & Exe & """ """ & DataFile & """")
        Do
            Threading.Thread.Sleep(200)
            Try
                Using Client As New Net.Sockets.TcpClient("localhost", 8731)
                End Using
                Exit Do
            Catch ex As Net.Sockets.SocketException
            End Try
        Loop
    End Sub

    Public Function Data() As DataSet
        Dim Set1 As New DataSet
        Set1.ReadXml(DataFile)
        Return Set1
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Process.Kill()
        Process.WaitForExit()
        IO.File.Delete(DataFile)
    End Sub
End Class
