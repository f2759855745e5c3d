' Maps one row of the dbo.tblCompany table to an object for LINQ to SQL, with one private field
' and one mapped property per column covering company identity, addresses, contact details, email
' template settings and bank details. Every property setter follows the same sequence: compare the
' incoming value with the stored field, and only when they differ raise PropertyChanging, write
' the field, then raise PropertyChanged with the property's name. A DataContext tracking this
' object relies on PropertyChanging arriving before the write to capture original values for its
' UPDATE statements. Rows read from the database fill the private fields directly through each
' column's Storage setting, so loading a row raises no events.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


''' <summary>
''' The Table attribute binds the class to dbo.tblCompany. None of the Column attributes below give
''' a Name, so each database column name is taken from the property name, and renaming a property
''' changes the column it maps to.
''' </summary>
<Table(Name:="dbo.tblCompany")>  _
Public Class tblCompany
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	

    #Region "Private Variables"
    ''' <summary>
    ''' Shared by every instance and every setter: a single args object with an empty property name,
    ''' reused so raising PropertyChanging allocates nothing. Listeners therefore cannot tell from
    ''' these args which property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

	''' <summary>
	''' Backing fields, one per column. The Column attributes point at these through Storage, so the
	''' mapper reads and writes them directly, bypassing the setters and their events.
	''' </summary>
	Private _CompanyID As Integer

	Private _CompanyName As String

	Private _BranchName As String

	Private _Address1 As String

	Private _Address2 As String

	Private _Address3 As String

	Private _Address4 As String

	Private _PostCode As String

	''' <summary>
	''' Nullable so a NULL in the Int column round-trips as Nothing rather than being read as 0.
	''' </summary>
	Private _CountryID As Nullable(Of Integer)

	Private _Zone As String

	Private _Telephone As String

	Private _Fax As String

	Private _Email As String

	Private _Website As String

	Private _VATNo As String

	Private _CompanyNo As String

	Private _DepartmentNo As String

	Private _IATANumber As String

	Private _OB10SupplierNumber As String

	Private _CurrencyID As Nullable(Of Integer)

	''' <summary>
	''' Holds the Image column's bytes as System.Data.Linq.Binary; Nothing when the column is NULL.
	''' </summary>
	Private _Logo As Binary

	Private _CompanyNotes As String

	Private _EmailQuoteNotes As String

	Private _EmailQuoteAdditionalFile As String

	Private _EmailQuoteBackground As String

	Private _EmailJobNotes As String

	Private _EmailJobAdditionalFile As String

	Private _EmailJobBackground As String

	Private _EmailInvoiceNotes As String

	Private _EmailInvoiceAdditionalFile As String

	Private _EmailInvoiceBackground As String

	Private _EmailWordBackground As String

	Private _DrareNexCompanyID As Nullable(Of Integer)

	Private _Discontinued As Nullable(Of Boolean)

	''' <summary>
	''' A non-nullable value type, unlike the other optional columns, matching the NOT NULL
	''' UniqueIdentifier column it maps to.
	''' </summary>
	Private _rowguid As Guid

	Private _BankAccountName As String

	Private _BankAccountNumber As String

	Private _BankSortCode As String

	Private _BankAccountIBAN As String

	Private _BankAccountSwift As String

	Private _BankAccountBACSRef As String

	Private _CompanyUCR As String

	Private _BankAddress1 As String

	Private _BankAddress2 As String

	Private _BankAddress3 As String

	Private _BankAddress4 As String

	Private _BankPostcode As String
	#End Region
	
	''' <summary>
	''' Parameterless constructor, which LINQ to SQL needs to create instances when materializing
	''' rows; fields keep their type defaults, so strings and nullables start as Nothing.
	''' </summary>
	Public Sub New()
		
	End Sub
	
	''' <summary>
	''' Primary key filled by the database identity: IsDbGenerated keeps it out of INSERT
	''' statements, and AutoSync.OnInsert makes LINQ to SQL read the new identity back into
	''' _CompanyID after the insert, so any value set beforehand is replaced.
	''' </summary>
	<Column(Storage:="_CompanyID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property CompanyID() As Integer
		Get
			Return Me._CompanyID
		End Get
		Set(value As Integer)
			' Plain integer comparison; assigning the current value raises nothing, so a tracker
			' sees no change.
			If ((Me._CompanyID = value)  _
						= false) Then
				' PropertyChanging must fire before the field is written so a listener such as the
				' change tracker can still read the old value; reversing these two lines would
				' lose it.
				Me.SendPropertyChanging
				Me._CompanyID = value
				Me.SendPropertyChanged("CompanyID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_CompanyName", DbType:="NVarChar(50)")>  _
	Public Property CompanyName() As String
		Get
			Return Me._CompanyName
		End Get
		Set(value As String)
			' String.Equals(String, String) is ordinal and case-sensitive and accepts Nothing on
			' either side. For example, "Acme" to "Acme" raises nothing, "Acme" to "ACME" raises
			' both events, and Nothing to "Acme" raises both events.
			If (String.Equals(Me._CompanyName, value) = false) Then
				Me.SendPropertyChanging
				Me._CompanyName = value
				' The name passed must match the property name exactly, because binding looks
				' properties up by this string; a mismatched name would leave bound views showing
				' stale values.
				Me.SendPropertyChanged("CompanyName")
			End If
		End Set
	End Property
	
	<Column(Storage:="_BranchName", DbType:="NVarChar(50)")>  _
	Public Property BranchName() As String
		Get
			Return Me._BranchName
		End Get
		Set(value As String)
			If (String.Equals(Me._BranchName, value) = false) Then
				Me.SendPropertyChanging
				Me._BranchName = value
				Me.SendPropertyChanged("BranchName")
			End If
		End Set
	End Property
	
	<Column(Storage:="_Address1", DbType:="NVarChar(50)")>  _
	Public Property Address1() As String
		Get
			Return Me._Address1
		End Get
		Set(value As String)
			If (String.Equals(Me._Address1, value) = false) Then
				Me.SendPropertyChanging
				Me._Address1 = value
				Me.SendPropertyChanged("Address1")
			End If
		End Set
	End Property
	
	<Column(Storage:="_Address2", DbType:="NVarChar(50)")>  _
	Public Property Address2() As String
		Get
			Return Me._Address2
		End Get
		Set(value As String)
			If (String.Equals(Me._Address2, value) = false) Then
				Me.SendPropertyChanging
				Me._Address2 = value
				Me.SendPropertyChanged("Address2")
			End If
		End Set
	End Property
	
	<Column(Storage:="_Address3", DbType:="NVarChar(50)")>  _
	Public Property Address3() As String
		Get
			Return Me._Address3
		End Get
		Set(value As String)
			If (String.Equals(Me._Address3, value) = false) Then
				Me.SendPropertyChanging
				Me._Address3 = value
				Me.SendPropertyChanged("Address3")
			End If
		End Set
	End Property
	
	<Column(Storage:="_Address4", DbType:="NVarChar(50)")>  _
	Public Property Address4() As String
		Get
			Return Me._Address4
		End Get
		Set(value As String)
			If (String.Equals(Me._Address4, value) = false) Then
				Me.SendPropertyChanging
				Me._Address4 = value
				Me.SendPropertyChanged("Address4")
			End If
		End Set
	End Property
	
	<Column(Storage:="_PostCode", DbType:="NVarChar(50)")>  _
	Public Property PostCode() As String
		Get
			Return Me._PostCode
		End Get
		Set(value As String)
			If (String.Equals(Me._PostCode, value) = false) Then
				Me.SendPropertyChanging
				Me._PostCode = value
				Me.SendPropertyChanged("PostCode")
			End If
		End Set
	End Property
	
	<Column(Storage:="_CountryID", DbType:="Int")>  _
	Public Property CountryID() As Nullable(Of Integer)
		Get
			Return Me._CountryID
		End Get
		Set(value As Nullable(Of Integer))
			' Nullable(Of Integer).Equals treats two Nothing values as equal and Nothing against a
			' value as different: Nothing to Nothing or 5 to 5 raises nothing, while Nothing to 5
			' or 5 to Nothing raises both events.
			If (Me._CountryID.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._CountryID = value
				Me.SendPropertyChanged("CountryID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_Zone", DbType:="NVarChar(50)")>  _
	Public Property Zone() As String
		Get
			Return Me._Zone
		End Get
		Set(value As String)
			If (String.Equals(Me._Zone, value) = false) Then
				Me.SendPropertyChanging
				Me._Zone = value
				Me.SendPropertyChanged("Zone")
			End If
		End Set
	End Property
	
	<Column(Storage:="_Telephone", DbType:="NVarChar(50)")>  _
	Public Property Telephone() As String
		Get
			Return Me._Telephone
		End Get
		Set(value As String)
			If (String.Equals(Me._Telephone, value) = false) Then
				Me.SendPropertyChanging
				Me._Telephone = value
				Me.SendPropertyChanged("Telephone")
			End If
		End Set
	End Property
	
	<Column(Storage:="_Fax", DbType:="NVarChar(50)")>  _
	Public Property Fax() As String
		Get
			Return Me._Fax
		End Get
		Set(value As String)
			If (String.Equals(Me._Fax, value) = false) Then
				Me.SendPropertyChanging
				Me._Fax = value
				Me.SendPropertyChanged("Fax")
			End If
		End Set
	End Property
	
	<Column(Storage:="_Email", DbType:="NVarChar(50)")>  _
	Public Property Email() As String
		Get
			Return Me._Email
		End Get
		Set(value As String)
			If (String.Equals(Me._Email, value) = false) Then
				Me.SendPropertyChanging
				Me._Email = value
				Me.SendPropertyChanged("Email")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Declared as NVarChar(60), unlike the 50 of most text columns; the setter neither trims nor
	''' checks length, so a longer string reaches the database as given.
	''' </summary>
	<Column(Storage:="_Website", DbType:="NVarChar(60)")>  _
	Public Property Website() As String
		Get
			Return Me._Website
		End Get
		Set(value As String)
			If (String.Equals(Me._Website, value) = false) Then
				Me.SendPropertyChanging
				Me._Website = value
				Me.SendPropertyChanged("Website")
			End If
		End Set
	End Property
	
	<Column(Storage:="_VATNo", DbType:="NVarChar(50)")>  _
	Public Property VATNo() As String
		Get
			Return Me._VATNo
		End Get
		Set(value As String)
			If (String.Equals(Me._VATNo, value) = false) Then
				Me.SendPropertyChanging
				Me._VATNo = value
				Me.SendPropertyChanged("VATNo")
			End If
		End Set
	End Property
	
	<Column(Storage:="_CompanyNo", DbType:="NVarChar(50)")>  _
	Public Property CompanyNo() As String
		Get
			Return Me._CompanyNo
		End Get
		Set(value As String)
			If (String.Equals(Me._CompanyNo, value) = false) Then
				Me.SendPropertyChanging
				Me._CompanyNo = value
				Me.SendPropertyChanged("CompanyNo")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Lengths vary per column (10 here, 15 for the next two); any length check has to happen
	''' before the setter, which accepts strings of any length.
	''' </summary>
	<Column(Storage:="_DepartmentNo", DbType:="NVarChar(10)")>  _
	Public Property DepartmentNo() As String
		Get
			Return Me._DepartmentNo
		End Get
		Set(value As String)
			If (String.Equals(Me._DepartmentNo, value) = false) Then
				Me.SendPropertyChanging
				Me._DepartmentNo = value
				Me.SendPropertyChanged("DepartmentNo")
			End If
		End Set
	End Property
	
	<Column(Storage:="_IATANumber", DbType:="NVarChar(15)")>  _
	Public Property IATANumber() As String
		Get
			Return Me._IATANumber
		End Get
		Set(value As String)
			If (String.Equals(Me._IATANumber, value) = false) Then
				Me.SendPropertyChanging
				Me._IATANumber = value
				Me.SendPropertyChanged("IATANumber")
			End If
		End Set
	End Property
	
	<Column(Storage:="_OB10SupplierNumber", DbType:="NVarChar(15)")>  _
	Public Property OB10SupplierNumber() As String
		Get
			Return Me._OB10SupplierNumber
		End Get
		Set(value As String)
			If (String.Equals(Me._OB10SupplierNumber, value) = false) Then
				Me.SendPropertyChanging
				Me._OB10SupplierNumber = value
				Me.SendPropertyChanged("OB10SupplierNumber")
			End If
		End Set
	End Property
	
	<Column(Storage:="_CurrencyID", DbType:="Int")>  _
	Public Property CurrencyID() As Nullable(Of Integer)
		Get
			Return Me._CurrencyID
		End Get
		Set(value As Nullable(Of Integer))
			If (Me._CurrencyID.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._CurrencyID = value
				Me.SendPropertyChanged("CurrencyID")
			End If
		End Set
	End Property
	
	''' <summary>
	''' UpdateCheck.Never leaves Logo out of the optimistic concurrency check in UPDATE and DELETE
	''' WHERE clauses; SQL Server cannot compare Image values for equality, so this column cannot
	''' take part in that check.
	''' </summary>
	<Column(Storage:="_Logo", DbType:="Image", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Logo() As Binary
		Get
			Return Me._Logo
		End Get
		Set(value As Binary)
			' Object.Equals handles Nothing on either side before deferring to the Binary
			' instance's own equality, so assigning an equal value counts as no change.
			If (Object.Equals(Me._Logo, value) = false) Then
				Me.SendPropertyChanging
				Me._Logo = value
				Me.SendPropertyChanged("Logo")
			End If
		End Set
	End Property
	
	''' <summary>
	''' NText, like Image, cannot be compared in a WHERE clause, so each NText column here also opts
	''' out of concurrency checks; a change made elsewhere to these notes alone is not detected as a
	''' conflict.
	''' </summary>
	<Column(Storage:="_CompanyNotes", DbType:="NText", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property CompanyNotes() As String
		Get
			Return Me._CompanyNotes
		End Get
		Set(value As String)
			If (String.Equals(Me._CompanyNotes, value) = false) Then
				Me.SendPropertyChanging
				Me._CompanyNotes = value
				Me.SendPropertyChanged("CompanyNotes")
			End If
		End Set
	End Property
	
	<Column(Storage:="_EmailQuoteNotes", DbType:="NText", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property EmailQuoteNotes() As String
		Get
			Return Me._EmailQuoteNotes
		End Get
		Set(value As String)
			If (String.Equals(Me._EmailQuoteNotes, value) = false) Then
				Me.SendPropertyChanging
				Me._EmailQuoteNotes = value
				Me.SendPropertyChanged("EmailQuoteNotes")
			End If
		End Set
	End Property
	
	''' <summary>
	''' The three AdditionalFile columns and the four Background columns share NVarChar(255), the
	''' widest fixed length in this mapping.
	''' </summary>
	<Column(Storage:="_EmailQuoteAdditionalFile", DbType:="NVarChar(255)")>  _
	Public Property EmailQuoteAdditionalFile() As String
		Get
			Return Me._EmailQuoteAdditionalFile
		End Get
		Set(value As String)
			If (String.Equals(Me._EmailQuoteAdditionalFile, value) = false) Then
				Me.SendPropertyChanging
				Me._EmailQuoteAdditionalFile = value
				Me.SendPropertyChanged("EmailQuoteAdditionalFile")
			End If
		End Set
	End Property
	
	<Column(Storage:="_EmailQuoteBackground", DbType:="NVarChar(255)")>  _
	Public Property EmailQuoteBackground() As String
		Get
			Return Me._EmailQuoteBackground
		End Get
		Set(value As String)
			If (String.Equals(Me._EmailQuoteBackground, value) = false) Then
				Me.SendPropertyChanging
				Me._EmailQuoteBackground = value
				Me.SendPropertyChanged("EmailQuoteBackground")
			End If
		End Set
	End Property
	
	<Column(Storage:="_EmailJobNotes", DbType:="NText", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property EmailJobNotes() As String
		Get
			Return Me._EmailJobNotes
		End Get
		Set(value As String)
			If (String.Equals(Me._EmailJobNotes, value) = false) Then
				Me.SendPropertyChanging
				Me._EmailJobNotes = value
				Me.SendPropertyChanged("EmailJobNotes")
			End If
		End Set
	End Property
	
	<Column(Storage:="_EmailJobAdditionalFile", DbType:="NVarChar(255)")>  _
	Public Property EmailJobAdditionalFile() As String
		Get
			Return Me._EmailJobAdditionalFile
		End Get
		Set(value As String)
			If (String.Equals(Me._EmailJobAdditionalFile, value) = false) Then
				Me.SendPropertyChanging
				Me._EmailJobAdditionalFile = value
				Me.SendPropertyChanged("EmailJobAdditionalFile")
			End If
		End Set
	End Property
	
	<Column(Storage:="_EmailJobBackground", DbType:="NVarChar(255)")>  _
	Public Property EmailJobBackground() As String
		Get
			Return Me._EmailJobBackground
		End Get
		Set(value As String)
			If (String.Equals(Me._EmailJobBackground, value) = false) Then
				Me.SendPropertyChanging
				Me._EmailJobBackground = value
				Me.SendPropertyChanged("EmailJobBackground")
			End If
		End Set
	End Property
	
	<Column(Storage:="_EmailInvoiceNotes", DbType:="NText", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property EmailInvoiceNotes() As String
		Get
			Return Me._EmailInvoiceNotes
		End Get
		Set(value As String)
			If (String.Equals(Me._EmailInvoiceNotes, value) = false) Then
				Me.SendPropertyChanging
				Me._EmailInvoiceNotes = value
				Me.SendPropertyChanged("EmailInvoiceNotes")
			End If
		End Set
	End Property
	
	<Column(Storage:="_EmailInvoiceAdditionalFile", DbType:="NVarChar(255)")>  _
	Public Property EmailInvoiceAdditionalFile() As String
		Get
			Return Me._EmailInvoiceAdditionalFile
		End Get
		Set(value As String)
			If (String.Equals(Me._EmailInvoiceAdditionalFile, value) = false) Then
				Me.SendPropertyChanging
				Me._EmailInvoiceAdditionalFile = value
				Me.SendPropertyChanged("EmailInvoiceAdditionalFile")
			End If
		End Set
	End Property
	
	<Column(Storage:="_EmailInvoiceBackground", DbType:="NVarChar(255)")>  _
	Public Property EmailInvoiceBackground() As String
		Get
			Return Me._EmailInvoiceBackground
		End Get
		Set(value As String)
			If (String.Equals(Me._EmailInvoiceBackground, value) = false) Then
				Me.SendPropertyChanging
				Me._EmailInvoiceBackground = value
				Me.SendPropertyChanged("EmailInvoiceBackground")
			End If
		End Set
	End Property
	
	<Column(Storage:="_EmailWordBackground", DbType:="NVarChar(255)")>  _
	Public Property EmailWordBackground() As String
		Get
			Return Me._EmailWordBackground
		End Get
		Set(value As String)
			If (String.Equals(Me._EmailWordBackground, value) = false) Then
				Me.SendPropertyChanging
				Me._EmailWordBackground = value
				Me.SendPropertyChanged("EmailWordBackground")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Uses the same Nullable equality as CountryID; no association attribute in this class ties
	''' the value to another table, so it stays a plain number.
	''' </summary>
	<Column(Storage:="_DrareNexCompanyID", DbType:="Int")>  _
	Public Property DrareNexCompanyID() As Nullable(Of Integer)
		Get
			Return Me._DrareNexCompanyID
		End Get
		Set(value As Nullable(Of Integer))
			If (Me._DrareNexCompanyID.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._DrareNexCompanyID = value
				Me.SendPropertyChanged("DrareNexCompanyID")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Nullable(Of Boolean) keeps three states: True, False, and Nothing for a NULL Bit. Code
	''' filtering on this property must decide how Nothing is treated, since it is neither True nor
	''' False.
	''' </summary>
	<Column(Storage:="_Discontinued", DbType:="Bit")>  _
	Public Property Discontinued() As Nullable(Of Boolean)
		Get
			Return Me._Discontinued
		End Get
		Set(value As Nullable(Of Boolean))
			If (Me._Discontinued.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Discontinued = value
				Me.SendPropertyChanged("Discontinued")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Not marked IsDbGenerated, so the Guid held by the property is sent as given in the INSERT;
	''' nothing in this class generates one.
	''' </summary>
	<Column(Storage:="_rowguid", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property rowguid() As Guid
		Get
			Return Me._rowguid
		End Get
		Set(value As Guid)
			' The Guid = operator compares the full values, so only a different identifier raises
			' events.
			If ((Me._rowguid = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._rowguid = value
				Me.SendPropertyChanged("rowguid")
			End If
		End Set
	End Property
	
	''' <summary>
	''' The bank fields use their own lengths (20 for the account number, 10 for the sort code, 30
	''' for IBAN, Swift and BACS reference); values are stored exactly as assigned, with no format
	''' check in any setter.
	''' </summary>
	<Column(Storage:="_BankAccountName", DbType:="NVarChar(50)")>  _
	Public Property BankAccountName() As String
		Get
			Return Me._BankAccountName
		End Get
		Set(value As String)
			If (String.Equals(Me._BankAccountName, value) = false) Then
				Me.SendPropertyChanging
				Me._BankAccountName = value
				Me.SendPropertyChanged("BankAccountName")
			End If
		End Set
	End Property
	
	<Column(Storage:="_BankAccountNumber", DbType:="NVarChar(20)")>  _
	Public Property BankAccountNumber() As String
		Get
			Return Me._BankAccountNumber
		End Get
		Set(value As String)
			If (String.Equals(Me._BankAccountNumber, value) = false) Then
				Me.SendPropertyChanging
				Me._BankAccountNumber = value
				Me.SendPropertyChanged("BankAccountNumber")
			End If
		End Set
	End Property
	
	<Column(Storage:="_BankSortCode", DbType:="NVarChar(10)")>  _
	Public Property BankSortCode() As String
		Get
			Return Me._BankSortCode
		End Get
		Set(value As String)
			If (String.Equals(Me._BankSortCode, value) = false) Then
				Me.SendPropertyChanging
				Me._BankSortCode = value
				Me.SendPropertyChanged("BankSortCode")
			End If
		End Set
	End Property
	
	<Column(Storage:="_BankAccountIBAN", DbType:="NVarChar(30)")>  _
	Public Property BankAccountIBAN() As String
		Get
			Return Me._BankAccountIBAN
		End Get
		Set(value As String)
			If (String.Equals(Me._BankAccountIBAN, value) = false) Then
				Me.SendPropertyChanging
				Me._BankAccountIBAN = value
				Me.SendPropertyChanged("BankAccountIBAN")
			End If
		End Set
	End Property
	
	<Column(Storage:="_BankAccountSwift", DbType:="NVarChar(30)")>  _
	Public Property BankAccountSwift() As String
		Get
			Return Me._BankAccountSwift
		End Get
		Set(value As String)
			If (String.Equals(Me._BankAccountSwift, value) = false) Then
				Me.SendPropertyChanging
				Me._BankAccountSwift = value
				Me.SendPropertyChanged("BankAccountSwift")
			End If
		End Set
	End Property
	
	<Column(Storage:="_BankAccountBACSRef", DbType:="NVarChar(30)")>  _
	Public Property BankAccountBACSRef() As String
		Get
			Return Me._BankAccountBACSRef
		End Get
		Set(value As String)
			If (String.Equals(Me._BankAccountBACSRef, value) = false) Then
				Me.SendPropertyChanging
				Me._BankAccountBACSRef = value
				Me.SendPropertyChanged("BankAccountBACSRef")
			End If
		End Set
	End Property
	
	<Column(Storage:="_CompanyUCR", DbType:="NVarChar(50)")>  _
	Public Property CompanyUCR() As String
		Get
			Return Me._CompanyUCR
		End Get
		Set(value As String)
			If (String.Equals(Me._CompanyUCR, value) = false) Then
				Me.SendPropertyChanging
				Me._CompanyUCR = value
				Me.SendPropertyChanged("CompanyUCR")
			End If
		End Set
	End Property
	
	<Column(Storage:="_BankAddress1", DbType:="NVarChar(50)")>  _
	Public Property BankAddress1() As String
		Get
			Return Me._BankAddress1
		End Get
		Set(value As String)
			If (String.Equals(Me._BankAddress1, value) = false) Then
				Me.SendPropertyChanging
				Me._BankAddress1 = value
				Me.SendPropertyChanged("BankAddress1")
			End If
		End Set
	End Property
	
	<Column(Storage:="_BankAddress2", DbType:="NVarChar(50)")>  _
	Public Property BankAddress2() As String
		Get
			Return Me._BankAddress2
		End Get
		Set(value As String)
			If (String.Equals(Me._BankAddress2, value) = false) Then
				Me.SendPropertyChanging
				Me._BankAddress2 = value
				Me.SendPropertyChanged("BankAddress2")
			End If
		End Set
	End Property
	
	<Column(Storage:="_BankAddress3", DbType:="NVarChar(50)")>  _
	Public Property BankAddress3() As String
		Get
			Return Me._BankAddress3
		End Get
		Set(value As String)
			If (String.Equals(Me._BankAddress3, value) = false) Then
				Me.SendPropertyChanging
				Me._BankAddress3 = value
				Me.SendPropertyChanged("BankAddress3")
			End If
		End Set
	End Property
	
	<Column(Storage:="_BankAddress4", DbType:="NVarChar(50)")>  _
	Public Property BankAddress4() As String
		Get
			Return Me._BankAddress4
		End Get
		Set(value As String)
			If (String.Equals(Me._BankAddress4, value) = false) Then
				Me.SendPropertyChanging
				Me._BankAddress4 = value
				Me.SendPropertyChanged("BankAddress4")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Last mapped column. Adding a column needs a new field, a Column attribute whose Storage
	''' names that field, and a setter keeping the same compare, changing, write, changed order.
	''' </summary>
	<Column(Storage:="_BankPostcode", DbType:="NVarChar(50)")>  _
	Public Property BankPostcode() As String
		Get
			Return Me._BankPostcode
		End Get
		Set(value As String)
			If (String.Equals(Me._BankPostcode, value) = false) Then
				Me.SendPropertyChanging
				Me._BankPostcode = value
				Me.SendPropertyChanged("BankPostcode")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Implements INotifyPropertyChanging; LINQ to SQL's change tracker subscribes to it when the
	''' object is attached to a DataContext, which lets it snapshot original values lazily.
	''' </summary>
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	''' <summary>
	''' Raised after each effective change with the property's name, for data binding and other
	''' observers.
	''' </summary>
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' Overridable so a subclass can act before each change; every setter calls it without a name,
	''' which is why it can reuse the shared empty args.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		' PropertyChangingEvent is the delegate field VB declares alongside the PropertyChanging
		' event; testing it for Nothing skips the raise when nobody has subscribed.
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	''' <summary>
	''' Builds a fresh args object on each call because each carries a different property name,
	''' unlike the shared args used for PropertyChanging.
	''' </summary>
	Protected Overridable Sub SendPropertyChanged(propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
