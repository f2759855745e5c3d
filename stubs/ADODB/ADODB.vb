' Stand-in for ADO (msado15, the COM library ADODB), which cannot be had here. It holds only the
' members that the two programs call, and does their work over System.Data.Odbc: a recordset is
' read whole from its SQL, AddNew and Update on it write back to its table, and Save and Open
' write and read ADO's persisted XML (the rowset schema, then the rs:data rows).

Public Enum CursorTypeEnum
    adOpenUnspecified = -1
    adOpenForwardOnly = 0
    adOpenKeyset = 1
    adOpenDynamic = 2
    adOpenStatic = 3
End Enum

Public Enum LockTypeEnum
    adLockUnspecified = -1
    adLockReadOnly = 1
    adLockPessimistic = 2
    adLockOptimistic = 3
    adLockBatchOptimistic = 4
End Enum

Public Enum PersistFormatEnum
    adPersistADTG = 0
    adPersistXML = 1
End Enum

Public Enum DataTypeEnum
    adInteger = 3
    adDouble = 5
    adCurrency = 6
    adDate = 7
    adBoolean = 11
    adVarWChar = 202
End Enum

Public Enum ObjectStateEnum
    adStateClosed = 0
    adStateOpen = 1
End Enum

Public Class Connection
    Friend Odbc As OdbcConnection

    Public ReadOnly Property State As ObjectStateEnum
        Get
            Return If(Odbc IsNot Nothing AndAlso Odbc.State = ConnectionState.Open, ObjectStateEnum.adStateOpen, ObjectStateEnum.adStateClosed)
        End Get
    End Property

    Public Sub Open(Optional ByVal ConnectionString As String = "", Optional ByVal UserID As String = "", Optional ByVal Password As String = "", Optional ByVal Options As Integer = -1)
        ' ADO's native code reads the string up to its first NUL, as a name from SQLDataSources has.
        If ConnectionString.Contains(Chr(0)) Then ConnectionString = ConnectionString.Substring(0, ConnectionString.IndexOf(Chr(0)))
        ' Only ConnectionString reaches the connection here: UserID, Password and Options are
        ' ignored, whereas ADO uses UserID and Password as the login for the connection it opens.
        Odbc = New OdbcConnection(ConnectionString)
        Odbc.Open()
    End Sub

    ' As in ADO, closing a connection that is not open is an error.
    Public Sub Close()
        If State <> ObjectStateEnum.adStateOpen Then Throw New InvalidOperationException("Operation is not allowed when the object is closed.")
        Odbc.Close()
    End Sub
End Class

Public Class ConnectionClass
    Inherits Connection
End Class

Public Class Stream
    Private Text As String = ""
    ''' <summary>
    ''' Position counts characters of the held text in this stub, while ADO's Stream.Position counts
    ''' bytes, so the same text can give other numbers here.
    ''' </summary>
    Public Property Position As Integer

    Public Sub Open()
        Text = ""
        Position = 0
    End Sub

    Public Sub WriteText(ByVal Data As String)
        ' Any text after Position is cut off before Data is added, unlike ADO, where WriteText
        ' overwrites from Position and keeps the later text until SetEOS is called.
        Text = Text.Substring(0, Position) & Data
        Position = Text.Length
    End Sub

    Public Function ReadText() As String
        ReadText = Text.Substring(Position)
        Position = Text.Length
    End Function

    Public Sub Close()
        Text = ""
        Position = 0
    End Sub
End Class

Public Class Field
    Private ReadOnly Owner As Recordset
    Private ReadOnly Column As DataColumn

    Friend Sub New(ByVal Owner As Recordset, ByVal Column As DataColumn)
        Me.Owner = Owner
        Me.Column = Column
    End Sub

    Public ReadOnly Property Name As String
        Get
            Return Column.ColumnName
        End Get
    End Property

    Public Property Value As Object
        Get
            Return Owner.CurrentRow(Column)
        End Get
        Set(ByVal NewValue As Object)
            Owner.CurrentRow(Column) = If(NewValue, DBNull.Value)
        End Set
    End Property
End Class

Public Class Fields
    Private ReadOnly Owner As Recordset

    Friend Sub New(ByVal Owner As Recordset)
        Me.Owner = Owner
    End Sub

    Public ReadOnly Property Count As Integer
        Get
            Return Owner.Table.Columns.Count
        End Get
    End Property

    ' Defines a field of a recordset that Open then opens with no source and no rows.
    Public Sub Append(ByVal Name As String, ByVal Type As DataTypeEnum)
        If Owner.Table Is Nothing Then Owner.Table = New DataTable
        Owner.Table.Columns.Add(Name, FieldTypes(Type))
    End Sub

    Private Shared ReadOnly FieldTypes As New Dictionary(Of DataTypeEnum, Type) From {
        {DataTypeEnum.adInteger, GetType(Integer)}, {DataTypeEnum.adDouble, GetType(Double)}, {DataTypeEnum.adCurrency, GetType(Decimal)},
        {DataTypeEnum.adDate, GetType(Date)}, {DataTypeEnum.adBoolean, GetType(Boolean)}, {DataTypeEnum.adVarWChar, GetType(String)}}

    ' By ordinal, or by name whatever its case.
    Default Public ReadOnly Property Item(ByVal Index As Object) As Field
        Get
            Dim Column As DataColumn = If(TypeOf Index Is String, Owner.Table.Columns(CStr(Index)), Owner.Table.Columns(CInt(Index)))
            If Column Is Nothing Then Throw New ArgumentException("Item cannot be found in the collection corresponding to the requested name or ordinal.")
            Return New Field(Owner, Column)
        End Get
    End Property
End Class

Public Class Recordset
    Friend Table As DataTable
    Private Position As Integer
    Private Connection As Connection
    Private BaseTable As String
    Private KeyColumns As New List(Of String)
    Private IdentityColumn As String

    Public ReadOnly Property Fields As Fields
        Get
            Return New Fields(Me)
        End Get
    End Property

    Public ReadOnly Property EOF As Boolean
        Get
            If Table Is Nothing Then Throw New InvalidOperationException("Operation is not allowed when the object is closed.")
            Return Position >= Table.Rows.Count
        End Get
    End Property

    Friend ReadOnly Property CurrentRow As DataRow
        Get
            If EOF Then Throw New InvalidOperationException("Either BOF or EOF is True, or the current record has been deleted.")
            Return Table.Rows(Position)
        End Get
    End Property

    ' Source is SQL text run on ActiveConnection, a Stream that holds ADO's persisted XML, or
    ' nothing for the appended fields.
    Public Sub Open(Optional ByVal Source As Object = Nothing, Optional ByVal ActiveConnection As Object = Nothing, Optional ByVal CursorType As CursorTypeEnum = CursorTypeEnum.adOpenUnspecified, Optional ByVal LockType As LockTypeEnum = LockTypeEnum.adLockUnspecified, Optional ByVal Options As Integer = -1)
        Position = 0
        If TypeOf Source Is Stream Then
            Table = PersistedXml.Read(DirectCast(Source, Stream).ReadText())
            Return
        End If
        If Source Is Nothing Then Return
        Connection = DirectCast(ActiveConnection, Connection)
        BaseTable = Text.RegularExpressions.Regex.Match(CStr(Source), "\bFROM\s+\[?(\w+)", Text.RegularExpressions.RegexOptions.IgnoreCase).Groups(1).Value
        Table = New DataTable
        KeyColumns.Clear()
        IdentityColumn = Nothing
        ' CursorType and LockType are ignored. Every row is read into memory at once, and the
        ' recordset can be changed and written back whatever lock type was asked for, while ADO
        ' refuses AddNew and Update on a read-only recordset, which is its default.
        Using Command As New OdbcCommand(CStr(Source), Connection.Odbc), Reader As OdbcDataReader = Command.ExecuteReader(CommandBehavior.KeyInfo)
            For Each Info As DataRow In Reader.GetSchemaTable().Rows
                Table.Columns.Add(CStr(Info("ColumnName")), DirectCast(Info("DataType"), Type))
                If Info("IsKey").Equals(True) Then KeyColumns.Add(CStr(Info("ColumnName")))
                If Info("IsAutoIncrement").Equals(True) Then IdentityColumn = CStr(Info("ColumnName"))
            Next
            Dim Values(Reader.FieldCount - 1) As Object
            While Reader.Read()
                Reader.GetValues(Values)
                Table.Rows.Add(Values)
            End While
        End Using
        Table.AcceptChanges()
    End Sub

    Public Sub MoveNext()
        If EOF Then Throw New InvalidOperationException("Either BOF or EOF is True, or the current record has been deleted.")
        Position += 1
    End Sub

    Public Sub AddNew()
        Table.Rows.Add(Table.NewRow())
        Position = Table.Rows.Count - 1
    End Sub

    ' Writes the current row back to its table: a new row as an INSERT, after which the key that
    ' the database gave stands in the identity field, a changed one as an UPDATE on its key.
    Public Sub Update()
        Dim Row As DataRow = CurrentRow
        If Connection IsNot Nothing AndAlso Row.RowState <> DataRowState.Unchanged Then
            Using Command As New OdbcCommand("", Connection.Odbc)
                Dim Names As New List(Of String)
                For Each Column As DataColumn In Table.Columns
                    If Row.RowState = DataRowState.Added Then
                        If Row.IsNull(Column) Then Continue For
                    ElseIf Object.Equals(Row(Column, DataRowVersion.Original), Row(Column)) Then
                        Continue For
                    End If
                    Names.Add(Column.ColumnName)
                    Command.Parameters.AddWithValue("@p" & Names.Count, Row(Column))
                Next
                ' A row whose values are as they were is left as it stands.
                If Names.Count = 0 Then
                    Row.AcceptChanges()
                    Return
                End If
                If Row.RowState = DataRowState.Added Then
                    Command.CommandText = "INSERT INTO " & BaseTable & " (" & String.Join(", ", Names) & ") VALUES (" & String.Join(", ", Names.ConvertAll(Function(n) "?")) & ")"
                Else
                    Command.CommandText = "UPDATE " & BaseTable & " SET " & String.Join(", ", Names.ConvertAll(Function(n) n & " = ?")) & " WHERE " & String.Join(" AND ", KeyColumns.ConvertAll(Function(n) n & " = ?"))
                    For Each Key As String In KeyColumns
                        Command.Parameters.AddWithValue("@k" & Key, Row(Key, DataRowVersion.Original))
                    Next
                End If
                ' The change is written as soon as Update is called, even under
                ' adLockBatchOptimistic, where ADO keeps changes until UpdateBatch.
                Command.ExecuteNonQuery()
                If Row.RowState = DataRowState.Added AndAlso IdentityColumn IsNot Nothing Then
                    Command.Parameters.Clear()
                    Command.CommandText = "SELECT @@IDENTITY"
                    Row(IdentityColumn) = Command.ExecuteScalar()
                End If
            End Using
        End If
        Row.AcceptChanges()
    End Sub

    Public Sub Save(ByVal Destination As Object, Optional ByVal PersistFormat As PersistFormatEnum = PersistFormatEnum.adPersistADTG)
        Dim Target As Stream = DirectCast(Destination, Stream)
        Target.Open()
        ' The text is always ADO's XML format because PersistFormat is ignored, whereas ADO writes
        ' its binary ADTG format when adPersistADTG, the default, is passed.
        Target.WriteText(PersistedXml.Write(Table))
        Target.Position = 0
        Position = 0
    End Sub

    Public Sub Close()
        If Table Is Nothing Then Throw New InvalidOperationException("Operation is not allowed when the object is closed.")
        Table = Nothing
    End Sub
End Class

Public Class RecordsetClass
    Inherits Recordset
End Class

' ADO's persisted XML: the s:Schema of the rowset, then one z:row a record, a null value left out.
Friend Module PersistedXml
    Private Const NsS As String = "uuid:BDC6E3F0-6DA3-11d1-A2A3-00AA00C14882"
    Private Const NsDt As String = "uuid:C2F41010-65B3-11d1-A29F-00AA00C14882"
    Private Const NsRs As String = "urn:schemas-microsoft-com:rowset"
    Private Const NsZ As String = "#RowsetSchema"
    Private ReadOnly Types As New Dictionary(Of String, Type) From {
        {"int", GetType(Integer)}, {"i2", GetType(Short)}, {"i8", GetType(Long)}, {"ui1", GetType(Byte)},
        {"float", GetType(Double)}, {"r4", GetType(Single)}, {"number", GetType(Decimal)},
        {"boolean", GetType(Boolean)}, {"dateTime", GetType(Date)}, {"uuid", GetType(Guid)},
        {"bin.hex", GetType(Byte())}, {"string", GetType(String)}}

    Function Write(ByVal Table As DataTable) As String
        Dim Text As New IO.StringWriter
        Using W As XmlWriter = XmlWriter.Create(Text, New XmlWriterSettings With {.Indent = True, .OmitXmlDeclaration = True})
            W.WriteStartElement("xml")
            W.WriteAttributeString("xmlns", "s", Nothing, NsS)
            W.WriteAttributeString("xmlns", "dt", Nothing, NsDt)
            W.WriteAttributeString("xmlns", "rs", Nothing, NsRs)
            W.WriteAttributeString("xmlns", "z", Nothing, NsZ)
            W.WriteStartElement("Schema", NsS)
            W.WriteAttributeString("id", "RowsetSchema")
            W.WriteStartElement("ElementType", NsS)
            W.WriteAttributeString("name", "row")
            W.WriteAttributeString("content", "eltOnly")
            For Each Column As DataColumn In Table.Columns
                W.WriteStartElement("AttributeType", NsS)
                W.WriteAttributeString("name", XmlConvert.EncodeLocalName(Column.ColumnName))
                W.WriteAttributeString("number", NsRs, CStr(Column.Ordinal + 1))
                W.WriteAttributeString("name", NsRs, Column.ColumnName)
                W.WriteStartElement("datatype", NsS)
                W.WriteAttributeString("type", NsDt, If(Types.FirstOrDefault(Function(t) t.Value Is Column.DataType).Key, "string"))
                W.WriteEndElement()
                W.WriteEndElement()
            Next
            W.WriteStartElement("extends", NsS)
            W.WriteAttributeString("type", "rs:rowbase")
            W.WriteEndElement()
            W.WriteEndElement()
            W.WriteEndElement()
            W.WriteStartElement("data", NsRs)
            For Each Row As DataRow In Table.Rows
                W.WriteStartElement("row", NsZ)
                For Each Column As DataColumn In Table.Columns
                    If Not Row.IsNull(Column) Then W.WriteAttributeString(XmlConvert.EncodeLocalName(Column.ColumnName), Format(Row(Column)))
                Next
                W.WriteEndElement()
            Next
            W.WriteEndElement()
            W.WriteEndElement()
        End Using
        Return Text.ToString()
    End Function

    Private Function Format(ByVal Value As Object) As String
        If TypeOf Value Is Date Then Return CDate(Value).ToString("yyyy-MM-ddTHH:mm:ss")
        If TypeOf Value Is Byte() Then Return BitConverter.ToString(DirectCast(Value, Byte())).Replace("-", "")
        Return Convert.ToString(Value, Globalization.CultureInfo.InvariantCulture)
    End Function

    ' Throws where the text is no ADO XML.
    Function Read(ByVal Text As String) As DataTable
        Dim Doc As New XmlDocument
        Doc.LoadXml(Text)
        Dim Ns As New XmlNamespaceManager(Doc.NameTable)
        Ns.AddNamespace("s", NsS)
        Ns.AddNamespace("dt", NsDt)
        Ns.AddNamespace("rs", NsRs)
        Ns.AddNamespace("z", NsZ)
        Dim Schema As XmlNode = Doc.SelectSingleNode("/xml/s:Schema/s:ElementType", Ns)
        If Schema Is Nothing Then Throw New XmlException("Recordset cannot be created. Source XML is incomplete or invalid.")
        Dim Table As New DataTable
        Dim Attributes As New List(Of String)
        For Each Node As XmlElement In Schema.SelectNodes("s:AttributeType", Ns)
            Dim TypeNode As XmlNode = Node.SelectSingleNode("s:datatype/@dt:type", Ns)
            Dim ColumnType As Type = GetType(String)
            If TypeNode IsNot Nothing AndAlso Types.ContainsKey(TypeNode.Value) Then ColumnType = Types(TypeNode.Value)
            Table.Columns.Add(If(Node.HasAttribute("name", NsRs), Node.GetAttribute("name", NsRs), Node.GetAttribute("name")), ColumnType)
            Attributes.Add(Node.GetAttribute("name"))
        Next
        For Each Node As XmlElement In Doc.SelectNodes("/xml/rs:data/z:row", Ns)
            Dim Row As DataRow = Table.NewRow()
            For i As Integer = 0 To Attributes.Count - 1
                If Node.HasAttribute(Attributes(i)) Then Row(i) = Parse(Node.GetAttribute(Attributes(i)), Table.Columns(i).DataType)
            Next
            Table.Rows.Add(Row)
        Next
        Table.AcceptChanges()
        Return Table
    End Function

    Private Function Parse(ByVal Text As String, ByVal ValueType As Type) As Object
        If ValueType Is GetType(Boolean) Then Return Text = "1" OrElse Text = "-1" OrElse String.Equals(Text, "True", StringComparison.OrdinalIgnoreCase)
        If ValueType Is GetType(Date) Then Return XmlConvert.ToDateTime(Text, XmlDateTimeSerializationMode.Unspecified)
        If ValueType Is GetType(Guid) Then Return New Guid(Text)
        If ValueType Is GetType(Byte()) Then Return Enumerable.Range(0, Text.Length \ 2).Select(Function(i) Convert.ToByte(Text.Substring(i * 2, 2), 16)).ToArray()
        Return Convert.ChangeType(Text, ValueType, Globalization.CultureInfo.InvariantCulture)
    End Function
End Module
