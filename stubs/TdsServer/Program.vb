' Stand-in for Microsoft SQL Server, which cannot be had here: a small listener of SQL Server's own
' protocol (TDS 7.4) on localhost that hands what SqlClient sends to the MariaDB database through
' ODBC. It takes the login as sent (no encryption), SQL batches and RPC sp_executesql. Each
' statement goes to MariaDB in SQL_MODE=MSSQL with its values as ODBC parameters, after rewriting
' only what MariaDB lacks: the [dbo]. prefix, TOP (n), and EXEC of a procedure with OUTPUT
' parameters (a CALL, then the OUTPUT values read back). Rows come back typed from the type that
' ODBC gives each column; a database error comes back as an error that SqlClient raises.
'     mono TdsServer.exe [port, default 1433] [ODBC data source, default DrareNexSQL]
Imports System.Net
Imports System.Net.Sockets

Module Program
    Sub Main(ByVal Args As String())
        Dim Port As Integer = If(Args.Length > 0, CInt(Args(0)), 1433)
        Dim Dsn As String = If(Args.Length > 1, Args(1), "DrareNexSQL")
        Dim Listener As New TcpListener(IPAddress.Loopback, Port)
        Listener.Start()
        Console.WriteLine("TDS stand-in listening on localhost:" & Port & " for the data source " & Dsn)
        Do
            Dim Session As New Session(Listener.AcceptTcpClient().GetStream(), Dsn)
            Call New Threading.Thread(AddressOf Session.Run).Start()
        Loop
    End Sub
End Module

''' <summary>One parameter of an RPC: its name, value, whether it is OUTPUT, and its type.</summary>
Public Class Param
    Public Name As String
    Public Value As Object = DBNull.Value
    Public Output As Boolean
    Public Type As Type
    Public Precision, Scale As Byte
End Class

''' <summary>One client connection: reads its messages and answers each with a message of tokens.</summary>
Public Class Session
    Private ReadOnly Stream As Stream
    Private ReadOnly Dsn As String
    Private Db As OdbcConnection
    Private PacketSize As Integer = 4096
    Private PacketId As Byte
    ''' <summary>The names of the database's columns that are UUID wherever they stand, which ODBC gives as text.</summary>
    Private ReadOnly Uuids As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

    Public Sub New(ByVal Stream As Stream, ByVal Dsn As String)
        Me.Stream = Stream
        Me.Dsn = Dsn
    End Sub

    Public Sub Run()
        Try
            Do
                Dim Type As Byte
                Dim Message As Byte() = ReadMessage(Type)
                If Message Is Nothing Then Exit Do
                Dim Out As New Tokens
                Select Case Type
                    Case &H12 ' PRELOGIN: version 10.50, encryption not supported
                        Out.W.Write(New Byte() {0, 0, 11, 0, 6, 1, 0, 17, 0, 1, &HFF, 10, 50, 0, 0, 0, 0, 2})
                    Case &H10 : Login(Message, Out)
                    Case &H1 ' SQL batch: ALL_HEADERS, then the text
                        Dim Skip As Integer = BitConverter.ToInt32(Message, 0)
                        Execute(Encoding.Unicode.GetString(Message, Skip, Message.Length - Skip), New List(Of Param), Out, &HFD)
                        Out.Done(&HFD, 0, 0)
                    Case &H3 : Rpc(Message, Out)
                    Case &H6 : Out.Done(&HFD, &H20, 0) ' attention
                    Case Else
                        Out.Failure("TDS message type " & Type & " is not served by this stand-in")
                        Out.Done(&HFD, 2, 0)
                End Select
                Send(Out.ToArray())
            Loop
        Catch ex As Exception
            Console.WriteLine("TDS stand-in: " & ex.Message)
        Finally
            Stream.Close()
            If Db IsNot Nothing Then Db.Close()
        End Try
    End Sub

    Private Sub Login(ByVal Message As Byte(), ByVal Out As Tokens)
        ' SQL Server keeps a requested packet size between 512 and 32767 bytes. Here only the
        ' lower bound is applied, so a larger request from the client is used as it is when
        ' replies are split into packets.
        PacketSize = Math.Max(512, BitConverter.ToInt32(Message, 8))
        Dim Database As String = Encoding.Unicode.GetString(Message, BitConverter.ToUInt16(Message, 68), BitConverter.ToUInt16(Message, 70) * 2)
        Try
            ' The user name and password in the login message are never read. The connection runs
            ' with whatever the ODBC data source holds, whereas SQL Server would check them and
            ' refuse a wrong login.
            Db = New OdbcConnection("DSN=" & Dsn & If(Database = "", "", ";DATABASE=" & Database))
            Db.Open()
            Command("SET SESSION sql_mode = 'MSSQL'", New List(Of Param)).ExecuteNonQuery()
            Using Reader As OdbcDataReader = Command("SELECT COLUMN_NAME FROM information_schema.COLUMNS WHERE TABLE_SCHEMA = DATABASE() GROUP BY COLUMN_NAME HAVING MIN(DATA_TYPE = 'uuid') = 1", New List(Of Param)).ExecuteReader()
                While Reader.Read()
                    Uuids.Add(Reader.GetString(0))
                End While
            End Using
        Catch ex As Exception
            Out.Failure(ex.Message)
            Out.Done(&HFD, 2, 0)
            Return
        End Try
        Out.EnvChange(1, Encoding.Unicode.GetBytes(Database), True)
        ' The collation announced is always this fixed one, whereas SQL Server reports the
        ' database's own collation.
        Out.EnvChange(7, Tokens.Collation, False)
        Out.EnvChange(4, Encoding.Unicode.GetBytes(PacketSize.ToString()), True)
        Dim Name As String = "TDS stand-in"
        Out.W.Write(CByte(&HAD)) ' LOGINACK: SQL interface, TDS 7.4, version 10.50
        Out.W.Write(CUShort(10 + Name.Length * 2))
        Out.W.Write(New Byte() {1, &H74, 0, 0, 4})
        Out.BVarChar(Name)
        Out.W.Write(New Byte() {10, 50, 0, 0})
        Out.Done(&HFD, 0, 0)
    End Sub

    ''' <summary>A remote procedure call: sp_executesql, whose first parameter is the statement.</summary>
    Private Sub Rpc(ByVal Message As Byte(), ByVal Out As Tokens)
        Dim R As New BinaryReader(New MemoryStream(Message))
        R.ReadBytes(R.ReadInt32() - 4)
        Dim NameLength As UShort = R.ReadUInt16()
        Dim Proc As String = If(NameLength = &HFFFF, "#" & R.ReadUInt16(), Encoding.Unicode.GetString(R.ReadBytes(NameLength * 2)))
        R.ReadUInt16()
        Dim Params As New List(Of Param)
        Try
            While R.BaseStream.Position < R.BaseStream.Length
                Dim P As New Param With {.Name = Encoding.Unicode.GetString(R.ReadBytes(R.ReadByte() * 2)), .Output = (R.ReadByte() And 1) = 1}
                ReadValue(R, P)
                Params.Add(P)
            End While
            If Proc <> "#10" AndAlso Proc.ToLower() <> "sp_executesql" Then Throw New NotSupportedException("Procedure " & Proc & " is not served by this stand-in")
        Catch ex As Exception
            Out.Failure(ex.Message)
            Out.Done(&HFE, 2, 0)
            Return
        End Try
        Execute(CStr(Params(0).Value), Params, Out, &HFF)
        Out.W.Write(CByte(&H79)) ' RETURNSTATUS
        Out.W.Write(0)
        For Ordinal As Integer = 2 To Params.Count - 1
            If Params(Ordinal).Output Then Out.ReturnValue(Ordinal, Params(Ordinal))
        Next
        Out.Done(&HFE, 0, 0)
    End Sub

    ''' <summary>Runs one statement on MariaDB and writes its results, or the error, as tokens.</summary>
    Private Sub Execute(ByVal Sql As String, ByVal Params As List(Of Param), ByVal Out As Tokens, ByVal DoneToken As Byte)
        Try
            Sql = Regex.Replace(Sql, "\[dbo\]\.|\bdbo\.", "", RegexOptions.IgnoreCase)
            Dim Top As Match = Regex.Match(Sql, "^\s*SELECT\s+TOP\s*\(?\s*(\d+)\s*\)?", RegexOptions.IgnoreCase)
            If Top.Success Then Sql = "SELECT" & Sql.Substring(Top.Length).TrimEnd(" "c, ";"c) & " LIMIT " & Top.Groups(1).Value
            Dim Exec As Match = Regex.Match(Sql, "^\s*EXEC(?:UTE)?\s+(?:(@\w+)\s*=\s*)?([\w\[\]]+)\s*(.*?)[\s;]*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If Not Exec.Success Then
                Results(Command(Sql, Params), Out, DoneToken)
                Return
            End If
            ' EXEC [proc] @a = @p0, @b = @p1 OUTPUT: OUTPUT arguments go through user variables.
            Dim Args As New List(Of String), Outputs As New List(Of Param)
            For Each Arg As String In Exec.Groups(3).Value.Split(","c)
                Dim A As Match = Regex.Match(Arg, "^\s*(?:@\w+\s*=\s*)?(.+?)(\s+OUT(?:PUT)?)?\s*$", RegexOptions.IgnoreCase)
                If Not A.Success Then Continue For
                If A.Groups(2).Success Then
                    Dim Var As String = "@tds_" & A.Groups(1).Value.TrimStart("@"c)
                    Command("SET " & Var & " = " & A.Groups(1).Value, Params).ExecuteNonQuery()
                    Outputs.Add(Params.Find(Function(P) String.Equals(P.Name, A.Groups(1).Value, StringComparison.OrdinalIgnoreCase)))
                    Args.Add(Var)
                Else
                    Args.Add(A.Groups(1).Value)
                End If
            Next
            Dim Affected As Integer = Command("CALL " & Exec.Groups(2).Value & "(" & String.Join(", ", Args) & ")", Params).ExecuteNonQuery()
            For Each P As Param In Outputs
                Dim Value As Object = Command("SELECT @tds_" & P.Name.TrimStart("@"c), Params).ExecuteScalar()
                P.Value = If(IsDBNull(Value), Value, Convert.ChangeType(Value, P.Type))
            Next
            Dim ReturnValue As Param = Params.Find(Function(P) String.Equals(P.Name, Exec.Groups(1).Value, StringComparison.OrdinalIgnoreCase))
            ' The value is always 0, whereas SQL Server hands back the value the procedure
            ' returned. An EXEC @r = proc therefore sees 0 for every call.
            If ReturnValue IsNot Nothing Then ReturnValue.Value = 0
            Out.Done(DoneToken, &H11, Math.Max(Affected, 0))
        Catch ex As Exception
            Out.Failure(ex.Message)
            Out.Done(DoneToken, 2, 0)
        End Try
    End Sub

    ''' <summary>An ODBC command for the statement: each @name of a parameter becomes ? with its value.</summary>
    Private Function Command(ByVal Sql As String, ByVal Params As List(Of Param)) As OdbcCommand
        Dim C As New OdbcCommand With {.Connection = Db}
        C.CommandText = Regex.Replace(Sql, "'(?:[^']|'')*'|@@?\w+",
            Function(M As Match)
                Dim P As Param = Params.Find(Function(X) String.Equals(X.Name, M.Value, StringComparison.OrdinalIgnoreCase))
                If P Is Nothing OrElse M.Value.StartsWith("'") Then Return M.Value
                C.Parameters.Add(New OdbcParameter("", If(TypeOf P.Value Is Guid, P.Value.ToString(), P.Value)))
                Return "?"
            End Function)
        Return C
    End Function

    Private Sub Results(ByVal C As OdbcCommand, ByVal Out As Tokens, ByVal DoneToken As Byte)
        Using Reader As OdbcDataReader = C.ExecuteReader()
            Do
                If Reader.FieldCount = 0 Then
                    Out.Done(DoneToken, &H11, Math.Max(Reader.RecordsAffected, 0))
                    Continue Do
                End If
                Dim Schema As DataTable = Reader.GetSchemaTable()
                Dim Columns As New List(Of Param)
                For I As Integer = 0 To Reader.FieldCount - 1
                    Dim Row As DataRow = Schema.Rows(I)
                    Columns.Add(New Param With {.Name = Reader.GetName(I), .Type = If(Uuids.Contains(Reader.GetName(I)), GetType(Guid), Reader.GetFieldType(I)),
                        .Precision = CByte(Math.Min(38, Math.Max(1, Val(Row("NumericPrecision").ToString())))), .Scale = CByte(Math.Min(38, Val(Row("NumericScale").ToString())))})
                Next
                Out.W.Write(CByte(&H81)) ' COLMETADATA
                Out.W.Write(CUShort(Columns.Count))
                For Each Column As Param In Columns
                    Out.W.Write(0UI)
                    ' Every column is announced as nullable, whatever the table declares, whereas
                    ' SQL Server reports each column's own nullability. SqlClient's schema
                    ' therefore shows AllowDBNull as true for all columns.
                    Out.W.Write(CUShort(1)) ' nullable
                    Out.TypeInfo(Column)
                    Out.BVarChar(Column.Name)
                Next
                Dim Count As Long = 0
                While Reader.Read()
                    Out.W.Write(CByte(&HD1)) ' ROW
                    For I As Integer = 0 To Columns.Count - 1
                        Columns(I).Value = Reader.GetValue(I)
                        Out.Value(Columns(I))
                    Next
                    Count += 1
                End While
                Out.Done(DoneToken, &H11, Count)
            Loop While Reader.NextResult()
        End Using
    End Sub

    ''' <summary>Reads one parameter's TYPE_INFO and value, for the types that SqlClient sends.</summary>
    Private Sub ReadValue(ByVal R As BinaryReader, ByVal P As Param)
        Dim Code As Byte = R.ReadByte()
        Select Case Code
            Case &H26, &H68, &H6D, &H6F, &H24 ' INTN, BITN, FLTN, DATETIMN, GUID
                Dim Size As Byte = R.ReadByte()
                Dim B As Byte() = R.ReadBytes(R.ReadByte())
                Select Case Code
                    Case &H26
                        P.Type = If(Size = 8, GetType(Long), If(Size = 2, GetType(Short), If(Size = 1, GetType(Byte), GetType(Integer))))
                        If B.Length > 0 Then P.Value = Convert.ChangeType(If(Size = 1, B(0), If(Size = 2, BitConverter.ToInt16(B, 0), If(Size = 4, BitConverter.ToInt32(B, 0), BitConverter.ToInt64(B, 0)))), P.Type)
                    Case &H68
                        P.Type = GetType(Boolean)
                        If B.Length > 0 Then P.Value = B(0) <> 0
                    Case &H6D
                        P.Type = If(Size = 4, GetType(Single), GetType(Double))
                        If B.Length > 0 Then P.Value = If(Size = 4, CObj(BitConverter.ToSingle(B, 0)), BitConverter.ToDouble(B, 0))
                    Case &H6F
                        P.Type = GetType(DateTime)
                        If B.Length = 8 Then P.Value = Tokens.Epoch.AddDays(BitConverter.ToInt32(B, 0)).AddMilliseconds(BitConverter.ToUInt32(B, 4) / 0.3)
                        If B.Length = 4 Then P.Value = Tokens.Epoch.AddDays(BitConverter.ToUInt16(B, 0)).AddMinutes(BitConverter.ToUInt16(B, 2))
                    Case Else
                        P.Type = GetType(Guid)
                        If B.Length > 0 Then P.Value = New Guid(B)
                End Select
            Case &H6A, &H6C ' DECIMALN, NUMERICN: sign, then the unscaled integer
                R.ReadByte()
                P.Type = GetType(Decimal)
                P.Precision = R.ReadByte()
                P.Scale = R.ReadByte()
                Dim B As Byte() = R.ReadBytes(R.ReadByte())
                If B.Length > 0 Then
                    ReDim Preserve B(16)
                    P.Value = New Decimal(BitConverter.ToInt32(B, 1), BitConverter.ToInt32(B, 5), BitConverter.ToInt32(B, 9), B(0) = 0, P.Scale)
                End If
            Case &HE7, &HEF, &HA7, &HAF ' NVARCHAR, NCHAR, VARCHAR, CHAR
                Dim Size As UShort = R.ReadUInt16()
                R.ReadBytes(5)
                P.Type = GetType(String)
                Dim B As Byte() = VarBytes(R, Size)
                If B IsNot Nothing Then P.Value = If(Code = &HE7 OrElse Code = &HEF, Encoding.Unicode, Encoding.GetEncoding(28591)).GetString(B)
            Case &H63, &H23 ' NTEXT, TEXT: the type's size, collation, then four bytes of length
                R.ReadInt32()
                R.ReadBytes(5)
                P.Type = GetType(String)
                Dim Length As Integer = R.ReadInt32()
                If Length >= 0 Then P.Value = If(Code = &H63, Encoding.Unicode, Encoding.GetEncoding(28591)).GetString(R.ReadBytes(Length))
            Case &HA5, &HAD ' VARBINARY, BINARY
                P.Type = GetType(Byte())
                Dim B As Byte() = VarBytes(R, R.ReadUInt16())
                If B IsNot Nothing Then P.Value = B
            Case Else
                ' Parameters that SQL Server accepts, such as date, datetime2, time,
                ' datetimeoffset, money or xml, end here. The call is then answered with an error
                ' instead of being run.
                Throw New NotSupportedException("TDS type " & Code & " of " & P.Name & " is not served by this stand-in")
        End Select
    End Sub

    ''' <summary>A value of two bytes' length, or in parts (PLP) when the type's size is MAX.</summary>
    Private Function VarBytes(ByVal R As BinaryReader, ByVal Size As UShort) As Byte()
        If Size <> &HFFFF Then
            Dim Length As UShort = R.ReadUInt16()
            Return If(Length = &HFFFF, Nothing, R.ReadBytes(Length))
        End If
        If R.ReadUInt64() = ULong.MaxValue Then Return Nothing
        Dim M As New MemoryStream
        Do
            Dim Chunk As Integer = R.ReadInt32()
            If Chunk = 0 Then Return M.ToArray()
            M.Write(R.ReadBytes(Chunk), 0, Chunk)
        Loop
    End Function

    ''' <summary>A message is packets of 8 bytes of header; its last packet has status bit 1.</summary>
    Private Function ReadMessage(ByRef Type As Byte) As Byte()
        Dim Body As New MemoryStream
        Do
            Dim Header As Byte() = ReadExact(8)
            If Header Is Nothing Then Return Nothing
            Type = Header(0)
            Dim Data As Byte() = ReadExact(Header(2) * 256 + Header(3) - 8)
            If Data Is Nothing Then Return Nothing
            Body.Write(Data, 0, Data.Length)
            If (Header(1) And 1) = 1 Then Return Body.ToArray()
        Loop
    End Function

    Private Function ReadExact(ByVal Count As Integer) As Byte()
        Dim B(Count - 1) As Byte
        Dim Done As Integer = 0
        While Done < Count
            Dim N As Integer = Stream.Read(B, Done, Count - Done)
            If N = 0 Then Return Nothing
            Done += N
        End While
        Return B
    End Function

    ''' <summary>Sends a reply (message type 4) in packets no larger than the packet size.</summary>
    Private Sub Send(ByVal Data As Byte())
        Dim Offset As Integer = 0
        Do
            Dim Size As Integer = Math.Min(PacketSize - 8, Data.Length - Offset)
            Dim Last As Boolean = Offset + Size = Data.Length
            ' The two SPID bytes of the header are always 0, whereas SQL Server puts the session's
            ' own ID there.
            Dim Header As Byte() = {4, If(Last, 1, 0), (Size + 8) >> 8, (Size + 8) And 255, 0, 0, PacketId, 0}
            PacketId = CByte((PacketId + 1) And 255)
            Stream.Write(Header, 0, 8)
            Stream.Write(Data, Offset, Size)
            Offset += Size
            If Last Then Exit Do
        Loop
        Stream.Flush()
    End Sub
End Class

''' <summary>Writes the tokens of one reply.</summary>
Public Class Tokens
    Public Shared ReadOnly Epoch As New DateTime(1900, 1, 1)
    ''' <summary>SQL_Latin1_General_CP1_CI_AS</summary>
    Public Shared ReadOnly Collation As Byte() = {9, 4, &HD0, 0, &H34}
    Private ReadOnly Buffer As New MemoryStream
    Public ReadOnly W As New BinaryWriter(Buffer)

    Public Function ToArray() As Byte()
        W.Flush()
        Return Buffer.ToArray()
    End Function

    Public Sub BVarChar(ByVal Text As String)
        W.Write(CByte(Text.Length))
        W.Write(Encoding.Unicode.GetBytes(Text))
    End Sub

    Public Sub Done(ByVal Token As Byte, ByVal Status As UShort, ByVal Count As Long)
        W.Write(Token)
        W.Write(Status)
        W.Write(CUShort(0))
        W.Write(CULng(Count))
    End Sub

    Public Sub EnvChange(ByVal Type As Byte, ByVal NewValue As Byte(), ByVal Unicode As Boolean)
        W.Write(CByte(&HE3))
        W.Write(CUShort(NewValue.Length + 3))
        W.Write(Type)
        W.Write(CByte(If(Unicode, NewValue.Length \ 2, NewValue.Length)))
        W.Write(NewValue)
        W.Write(CByte(0))
    End Sub

    ''' <summary>An ERROR token (severity 16), which SqlClient raises as a SqlException.</summary>
    Public Sub Failure(ByVal Message As String)
        Dim Server As String = "TdsServer"
        W.Write(CByte(&HAA))
        W.Write(CUShort(15 + Message.Length * 2 + Server.Length * 2))
        ' The error number is always 50000, with state 1 and severity 16. Code that checks
        ' SqlException.Number for a particular SQL Server error, such as 2627 for a unique key
        ' violation, never sees it here.
        W.Write(50000)
        W.Write(New Byte() {1, 16})
        W.Write(CUShort(Message.Length))
        W.Write(Encoding.Unicode.GetBytes(Message))
        BVarChar(Server)
        BVarChar("")
        W.Write(0)
    End Sub

    Public Sub ReturnValue(ByVal Ordinal As Integer, ByVal P As Param)
        W.Write(CByte(&HAC))
        W.Write(CUShort(Ordinal))
        BVarChar(P.Name)
        W.Write(CByte(1))
        W.Write(0UI)
        W.Write(CUShort(1))
        TypeInfo(P)
        Value(P)
    End Sub

    ''' <summary>The TDS type of a column or parameter, from its .NET type.</summary>
    Public Sub TypeInfo(ByVal P As Param)
        Select Case Type.GetTypeCode(P.Type)
            ' Decimals always take the 17-byte form. SQL Server uses that form only for precision
            ' above 28 and uses 5, 9 or 13 bytes below it.
            Case TypeCode.Int32, TypeCode.Int64, TypeCode.Int16, TypeCode.Byte : W.Write(New Byte() {&H26, Size(P.Type)})
            Case TypeCode.Boolean : W.Write(New Byte() {&H68, 1})
            Case TypeCode.Double, TypeCode.Single : W.Write(New Byte() {&H6D, Size(P.Type)})
            Case TypeCode.DateTime : W.Write(New Byte() {&H6F, 8})
            Case TypeCode.Decimal : W.Write(New Byte() {&H6A, 17, P.Precision, P.Scale})
            ' Strings always go out as nvarchar(max) and bytes as varbinary(max), and every date
            ' as the 8-byte datetime. SQL Server sends each column's declared type and length, so
            ' a varchar(50) column would appear to SqlClient as nvarchar(max) here.
            Case Else
                If P.Type Is GetType(Guid) Then
                    W.Write(New Byte() {&H24, 16})
                ElseIf P.Type Is GetType(Byte()) Then
                    W.Write(New Byte() {&HA5, &HFF, &HFF})
                Else
                    W.Write(New Byte() {&HE7, &HFF, &HFF})
                    W.Write(Collation)
                End If
        End Select
    End Sub

    Private Shared Function Size(ByVal T As Type) As Byte
        Select Case Type.GetTypeCode(T)
            Case TypeCode.Byte : Return 1
            Case TypeCode.Int16 : Return 2
            Case TypeCode.Int32, TypeCode.Single : Return 4
            Case Else : Return 8
        End Select
    End Function

    ''' <summary>A value in the form that TypeInfo announced; NULL as length 0, or as PLP NULL.</summary>
    Public Sub Value(ByVal P As Param)
        Dim V As Object = P.Value
        Dim Code As TypeCode = Type.GetTypeCode(P.Type)
        Dim Plp As Boolean = Code = TypeCode.String OrElse P.Type Is GetType(Byte())
        If V Is Nothing OrElse IsDBNull(V) Then
            If Plp Then W.Write(ULong.MaxValue) Else W.Write(CByte(0))
            Return
        End If
        Select Case Code
            Case TypeCode.Int32 : W.Write(CByte(4)) : W.Write(CInt(V))
            Case TypeCode.Int64 : W.Write(CByte(8)) : W.Write(CLng(V))
            Case TypeCode.Int16 : W.Write(CByte(2)) : W.Write(CShort(V))
            Case TypeCode.Byte : W.Write(CByte(1)) : W.Write(CByte(V))
            Case TypeCode.Boolean : W.Write(New Byte() {1, If(CBool(V), 1, 0)})
            Case TypeCode.Double : W.Write(CByte(8)) : W.Write(CDbl(V))
            Case TypeCode.Single : W.Write(CByte(4)) : W.Write(CSng(V))
            Case TypeCode.DateTime
                Dim D As DateTime = CDate(V)
                W.Write(CByte(8))
                W.Write((D.Date - Epoch).Days)
                W.Write(CUInt(Math.Round(D.TimeOfDay.TotalMilliseconds * 0.3)))
            Case TypeCode.Decimal
                Dim Bits As Integer() = Decimal.GetBits(Decimal.Truncate(Math.Abs(CDec(V)) * CDec(10 ^ P.Scale)))
                W.Write(New Byte() {17, If(CDec(V) < 0, 0, 1)})
                W.Write(Bits(0)) : W.Write(Bits(1)) : W.Write(Bits(2)) : W.Write(0)
            Case Else
                If P.Type Is GetType(Guid) Then
                    W.Write(CByte(16))
                    W.Write(New Guid(V.ToString()).ToByteArray())
                    Return
                End If
                Dim B As Byte() = If(Code = TypeCode.String, Encoding.Unicode.GetBytes(CStr(V)), CType(V, Byte()))
                W.Write(CULng(B.Length))
                If B.Length > 0 Then W.Write(B.Length) : W.Write(B)
                W.Write(0)
        End Select
    End Sub
End Class
