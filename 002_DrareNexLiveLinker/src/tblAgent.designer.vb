<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblAgent")>  _
Public Class tblAgent
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _AgentID As Integer
	
	Private _ClientID As System.Nullable(Of Integer)
	
	Private _ShortName As String
	
	Private _CompanyName As String
	
	Private _ContactName As String
	
	Private _Address1 As String
	
	Private _Address2 As String
	
	Private _Address3 As String
	
	Private _Address4 As String
	
	Private _Postcode As String
	
	Private _CountryID As System.Nullable(Of Integer)
	
	Private _LocationID As String
	
	Private _Zone As String
	
	Private _Telephone As String
	
	Private _Mobile As String
	
	Private _Fax As String
	
	Private _Email As String
	
	Private _Website As String
	
	Private _AgentCurrencyID As System.Nullable(Of Integer)
	
	Private _AgentTAX_CODE As String
	
	Private _ReceiveFax As System.Nullable(Of Boolean)
	
	Private _ReceiveEmail As System.Nullable(Of Boolean)
	
	Private _AgentNotes As String
	
	Private _RatesMailing As System.Nullable(Of Boolean)
	
	Private _TransitAgent As System.Nullable(Of Boolean)
	
	Private _ConsolidataionAgent As System.Nullable(Of Boolean)
	
	Private _AgentRates As System.Data.Linq.Binary
	
	Private _Discontinued As System.Nullable(Of Boolean)
	
	Private _Memberships As String
	
	Private _LogonName As String
	
	Private _Password As String
	
	Private _ClientSourceID As System.Nullable(Of Integer)
	
	Private _ClientReferralID As System.Nullable(Of Integer)
	
	Private _Enabled As System.Nullable(Of Boolean)
	
	Private _SupplierRate As System.Nullable(Of Double)
	
	Private _DefaultRateTypeID As System.Nullable(Of Integer)
	
	Private _rowguid As System.Guid
	
	Private _SupplierID As System.Nullable(Of Integer)
	
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AgentID", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property AgentID() As Integer
		Get
			Return Me._AgentID
		End Get
		Set
			If ((Me._AgentID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._AgentID = value
				Me.SendPropertyChanged("AgentID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ClientID", DbType:="Int")>  _
	Public Property ClientID() As System.Nullable(Of Integer)
		Get
			Return Me._ClientID
		End Get
		Set
			If (Me._ClientID.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._ClientID = value
				Me.SendPropertyChanged("ClientID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ShortName", DbType:="NVarChar(10)")>  _
	Public Property ShortName() As String
		Get
			Return Me._ShortName
		End Get
		Set
			If (String.Equals(Me._ShortName, value) = false) Then
				Me.SendPropertyChanging
				Me._ShortName = value
				Me.SendPropertyChanged("ShortName")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CompanyName", DbType:="NVarChar(50)")>  _
	Public Property CompanyName() As String
		Get
			Return Me._CompanyName
		End Get
		Set
			If (String.Equals(Me._CompanyName, value) = false) Then
				Me.SendPropertyChanging
				Me._CompanyName = value
				Me.SendPropertyChanged("CompanyName")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ContactName", DbType:="NVarChar(50)")>  _
	Public Property ContactName() As String
		Get
			Return Me._ContactName
		End Get
		Set
			If (String.Equals(Me._ContactName, value) = false) Then
				Me.SendPropertyChanging
				Me._ContactName = value
				Me.SendPropertyChanged("ContactName")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Address1", DbType:="NVarChar(50)")>  _
	Public Property Address1() As String
		Get
			Return Me._Address1
		End Get
		Set
			If (String.Equals(Me._Address1, value) = false) Then
				Me.SendPropertyChanging
				Me._Address1 = value
				Me.SendPropertyChanged("Address1")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Address2", DbType:="NVarChar(50)")>  _
	Public Property Address2() As String
		Get
			Return Me._Address2
		End Get
		Set
			If (String.Equals(Me._Address2, value) = false) Then
				Me.SendPropertyChanging
				Me._Address2 = value
				Me.SendPropertyChanged("Address2")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Address3", DbType:="NVarChar(50)")>  _
	Public Property Address3() As String
		Get
			Return Me._Address3
		End Get
		Set
			If (String.Equals(Me._Address3, value) = false) Then
				Me.SendPropertyChanging
				Me._Address3 = value
				Me.SendPropertyChanged("Address3")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Address4", DbType:="NVarChar(50)")>  _
	Public Property Address4() As String
		Get
			Return Me._Address4
		End Get
		Set
			If (String.Equals(Me._Address4, value) = false) Then
				Me.SendPropertyChanging
				Me._Address4 = value
				Me.SendPropertyChanged("Address4")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Postcode", DbType:="NVarChar(8)")>  _
	Public Property Postcode() As String
		Get
			Return Me._Postcode
		End Get
		Set
			If (String.Equals(Me._Postcode, value) = false) Then
				Me.SendPropertyChanging
				Me._Postcode = value
				Me.SendPropertyChanged("Postcode")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CountryID", DbType:="Int")>  _
	Public Property CountryID() As System.Nullable(Of Integer)
		Get
			Return Me._CountryID
		End Get
		Set
			If (Me._CountryID.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._CountryID = value
				Me.SendPropertyChanged("CountryID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LocationID", DbType:="NVarChar(5)")>  _
	Public Property LocationID() As String
		Get
			Return Me._LocationID
		End Get
		Set
			If (String.Equals(Me._LocationID, value) = false) Then
				Me.SendPropertyChanging
				Me._LocationID = value
				Me.SendPropertyChanged("LocationID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Zone", DbType:="NVarChar(50)")>  _
	Public Property Zone() As String
		Get
			Return Me._Zone
		End Get
		Set
			If (String.Equals(Me._Zone, value) = false) Then
				Me.SendPropertyChanging
				Me._Zone = value
				Me.SendPropertyChanged("Zone")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Telephone", DbType:="NVarChar(30)")>  _
	Public Property Telephone() As String
		Get
			Return Me._Telephone
		End Get
		Set
			If (String.Equals(Me._Telephone, value) = false) Then
				Me.SendPropertyChanging
				Me._Telephone = value
				Me.SendPropertyChanged("Telephone")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Mobile", DbType:="NVarChar(30)")>  _
	Public Property Mobile() As String
		Get
			Return Me._Mobile
		End Get
		Set
			If (String.Equals(Me._Mobile, value) = false) Then
				Me.SendPropertyChanging
				Me._Mobile = value
				Me.SendPropertyChanged("Mobile")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Fax", DbType:="NVarChar(30)")>  _
	Public Property Fax() As String
		Get
			Return Me._Fax
		End Get
		Set
			If (String.Equals(Me._Fax, value) = false) Then
				Me.SendPropertyChanging
				Me._Fax = value
				Me.SendPropertyChanged("Fax")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Email", DbType:="NVarChar(50)")>  _
	Public Property Email() As String
		Get
			Return Me._Email
		End Get
		Set
			If (String.Equals(Me._Email, value) = false) Then
				Me.SendPropertyChanging
				Me._Email = value
				Me.SendPropertyChanged("Email")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Website", DbType:="NVarChar(50)")>  _
	Public Property Website() As String
		Get
			Return Me._Website
		End Get
		Set
			If (String.Equals(Me._Website, value) = false) Then
				Me.SendPropertyChanging
				Me._Website = value
				Me.SendPropertyChanged("Website")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AgentCurrencyID", DbType:="Int")>  _
	Public Property AgentCurrencyID() As System.Nullable(Of Integer)
		Get
			Return Me._AgentCurrencyID
		End Get
		Set
			If (Me._AgentCurrencyID.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._AgentCurrencyID = value
				Me.SendPropertyChanged("AgentCurrencyID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AgentTAX_CODE", DbType:="NVarChar(3)")>  _
	Public Property AgentTAX_CODE() As String
		Get
			Return Me._AgentTAX_CODE
		End Get
		Set
			If (String.Equals(Me._AgentTAX_CODE, value) = false) Then
				Me.SendPropertyChanging
				Me._AgentTAX_CODE = value
				Me.SendPropertyChanged("AgentTAX_CODE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ReceiveFax", DbType:="Bit")>  _
	Public Property ReceiveFax() As System.Nullable(Of Boolean)
		Get
			Return Me._ReceiveFax
		End Get
		Set
			If (Me._ReceiveFax.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._ReceiveFax = value
				Me.SendPropertyChanged("ReceiveFax")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ReceiveEmail", DbType:="Bit")>  _
	Public Property ReceiveEmail() As System.Nullable(Of Boolean)
		Get
			Return Me._ReceiveEmail
		End Get
		Set
			If (Me._ReceiveEmail.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._ReceiveEmail = value
				Me.SendPropertyChanged("ReceiveEmail")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AgentNotes", DbType:="NText", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property AgentNotes() As String
		Get
			Return Me._AgentNotes
		End Get
		Set
			If (String.Equals(Me._AgentNotes, value) = false) Then
				Me.SendPropertyChanging
				Me._AgentNotes = value
				Me.SendPropertyChanged("AgentNotes")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RatesMailing", DbType:="Bit")>  _
	Public Property RatesMailing() As System.Nullable(Of Boolean)
		Get
			Return Me._RatesMailing
		End Get
		Set
			If (Me._RatesMailing.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RatesMailing = value
				Me.SendPropertyChanged("RatesMailing")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TransitAgent", DbType:="Bit")>  _
	Public Property TransitAgent() As System.Nullable(Of Boolean)
		Get
			Return Me._TransitAgent
		End Get
		Set
			If (Me._TransitAgent.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._TransitAgent = value
				Me.SendPropertyChanged("TransitAgent")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ConsolidataionAgent", DbType:="Bit")>  _
	Public Property ConsolidataionAgent() As System.Nullable(Of Boolean)
		Get
			Return Me._ConsolidataionAgent
		End Get
		Set
			If (Me._ConsolidataionAgent.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._ConsolidataionAgent = value
				Me.SendPropertyChanged("ConsolidataionAgent")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AgentRates", DbType:="Image", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property AgentRates() As System.Data.Linq.Binary
		Get
			Return Me._AgentRates
		End Get
		Set
			If (Object.Equals(Me._AgentRates, value) = false) Then
				Me.SendPropertyChanging
				Me._AgentRates = value
				Me.SendPropertyChanged("AgentRates")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Discontinued", DbType:="Bit")>  _
	Public Property Discontinued() As System.Nullable(Of Boolean)
		Get
			Return Me._Discontinued
		End Get
		Set
			If (Me._Discontinued.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Discontinued = value
				Me.SendPropertyChanged("Discontinued")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Memberships", DbType:="NVarChar(255)")>  _
	Public Property Memberships() As String
		Get
			Return Me._Memberships
		End Get
		Set
			If (String.Equals(Me._Memberships, value) = false) Then
				Me.SendPropertyChanging
				Me._Memberships = value
				Me.SendPropertyChanged("Memberships")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LogonName", DbType:="NVarChar(50)")>  _
	Public Property LogonName() As String
		Get
			Return Me._LogonName
		End Get
		Set
			If (String.Equals(Me._LogonName, value) = false) Then
				Me.SendPropertyChanging
				Me._LogonName = value
				Me.SendPropertyChanged("LogonName")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Password", DbType:="NVarChar(20)")>  _
	Public Property Password() As String
		Get
			Return Me._Password
		End Get
		Set
			If (String.Equals(Me._Password, value) = false) Then
				Me.SendPropertyChanging
				Me._Password = value
				Me.SendPropertyChanged("Password")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ClientSourceID", DbType:="Int")>  _
	Public Property ClientSourceID() As System.Nullable(Of Integer)
		Get
			Return Me._ClientSourceID
		End Get
		Set
			If (Me._ClientSourceID.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._ClientSourceID = value
				Me.SendPropertyChanged("ClientSourceID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ClientReferralID", DbType:="Int")>  _
	Public Property ClientReferralID() As System.Nullable(Of Integer)
		Get
			Return Me._ClientReferralID
		End Get
		Set
			If (Me._ClientReferralID.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._ClientReferralID = value
				Me.SendPropertyChanged("ClientReferralID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Enabled", DbType:="Bit")>  _
	Public Property Enabled() As System.Nullable(Of Boolean)
		Get
			Return Me._Enabled
		End Get
		Set
			If (Me._Enabled.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Enabled = value
				Me.SendPropertyChanged("Enabled")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SupplierRate", DbType:="Float")>  _
	Public Property SupplierRate() As System.Nullable(Of Double)
		Get
			Return Me._SupplierRate
		End Get
		Set
			If (Me._SupplierRate.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._SupplierRate = value
				Me.SendPropertyChanged("SupplierRate")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DefaultRateTypeID", DbType:="Int")>  _
	Public Property DefaultRateTypeID() As System.Nullable(Of Integer)
		Get
			Return Me._DefaultRateTypeID
		End Get
		Set
			If (Me._DefaultRateTypeID.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._DefaultRateTypeID = value
				Me.SendPropertyChanged("DefaultRateTypeID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_rowguid", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property rowguid() As System.Guid
		Get
			Return Me._rowguid
		End Get
		Set
			If ((Me._rowguid = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._rowguid = value
				Me.SendPropertyChanged("rowguid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SupplierID", DbType:="Int")>  _
	Public Property SupplierID() As System.Nullable(Of Integer)
		Get
			Return Me._SupplierID
		End Get
		Set
			If (Me._SupplierID.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._SupplierID = value
				Me.SendPropertyChanged("SupplierID")
			End If
		End Set
	End Property
	
	Protected Overridable Sub SendPropertyChanging()
        If ((Not (PropertyChangingEvent) Is Nothing) _
                    = True) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (PropertyChangedEvent) Is Nothing) _
                    = True) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
	End Sub
End Class
