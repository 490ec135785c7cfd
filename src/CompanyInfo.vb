' Holds one CompanyInfo entity of the DADB_0Model conceptual model as an Entity Framework
' EntityObject: an integer key plus nullable strings, numbers, flags, coordinates and a byte
' array. Every property setter follows the same three steps: announce the change, store the value
' through StructuralObject.SetValidValue, then announce that the change is complete. This lets the
' tracking ObjectContext mark the instance modified and raise property-change notifications. The
' shared factory fills in only the key, so every other field starts at its type default (Nothing
' for the strings, the array and the nullables). The attributes tie the class and each property to
' the model for mapping and to data-contract and binary serialization.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System

''' <summary>
''' IsReference:=True makes the data-contract serializer keep object identity, so an instance
''' reached twice in one graph is written once and referenced afterwards. EdmEntityTypeAttribute
''' binds the class to the model type by namespace and name, and both strings must match the model
''' exactly for mapping to work.
''' </summary>
<Serializable(), _
 DataContractAttribute(IsReference:=True), _
 EdmEntityTypeAttribute(NamespaceName:="DADB_0Model", Name:="CompanyInfo")> _
Public Class CompanyInfo
    Inherits EntityObject
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new CompanyInfo object.
    '''</summary>
    '''<param name="company_ID">Initial value of the Company_ID property.</param>
    Public Shared Function CreateCompanyInfo(company_ID As Integer) As CompanyInfo
        ' The factory takes only Company_ID because it is the single property marked non-nullable
        ' in the model. A caller who needs other values sets them afterwards.
        Dim companyInfo As New CompanyInfo()
        ' Assigning through the property rather than the field sends the key through the same
        ' change-reporting path as any other edit.
        companyInfo.Company_ID = company_ID
        Return companyInfo
    End Function
    

    #End Region
    #Region "Primitive Properties"
    
    ''' <summary>
    ''' EntityKeyProperty:=True makes Company_ID the identity the context uses to find and attach
    ''' this entity. IsNullable:=False is why the backing field is a plain Integer, which defaults
    ''' to 0 when no value has been assigned.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property Company_ID As Integer
        Get
            Return _Company_ID
        End Get
        Set
            ' The changing report must come before the field is written and the changed report
            ' after it. Swapping them or dropping one would leave the tracker comparing the wrong
            ' values or missing the edit entirely.
            Me.ReportPropertyChanging("Company_ID")
            ' The value-type overload is used here because an Integer cannot be Nothing, so there
            ' is no nullability flag to pass.
            _Company_ID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Company_ID")
        End Set
    End Property
    ''' <summary>
    ''' This field is read directly by the getter, so it bypasses change reporting. Only the
    ''' property setter should write it.
    ''' </summary>
    Private _Company_ID As Integer
    
    <EdmScalarPropertyAttribute(), _
     DataMemberAttribute()> _
    Public Property CompanyName As String
        Get
            Return _CompanyName
        End Get
        Set
            Me.ReportPropertyChanging("CompanyName")
            ' The True argument marks the value as nullable, so Nothing is stored as Nothing
            ' instead of being rejected. Each string property below passes the same flag.
            _CompanyName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CompanyName")
        End Set
    End Property
    Private _CompanyName As String
    
    <EdmScalarPropertyAttribute(), _
     DataMemberAttribute()> _
    Public Property CoAddr1 As String
        Get
            Return _CoAddr1
        End Get
        Set
            Me.ReportPropertyChanging("CoAddr1")
            _CoAddr1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CoAddr1")
        End Set
    End Property
    Private _CoAddr1 As String
    
    <EdmScalarPropertyAttribute(), _
     DataMemberAttribute()> _
    Public Property CoAddr2 As String
        Get
            Return _CoAddr2
        End Get
        Set
            Me.ReportPropertyChanging("CoAddr2")
            _CoAddr2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CoAddr2")
        End Set
    End Property
    Private _CoAddr2 As String
    
    <EdmScalarPropertyAttribute(), _
     DataMemberAttribute()> _
    Public Property CoCity As String
        Get
            Return _CoCity
        End Get
        Set
            Me.ReportPropertyChanging("CoCity")
            _CoCity = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CoCity")
        End Set
    End Property
    Private _CoCity As String
    
    ''' <summary>
    ''' CoState is a nullable Integer, not text, so Nothing (no value) is different from 0. Code
    ''' reading it must check HasValue before using Value.
    ''' </summary>
    <EdmScalarPropertyAttribute(), _
     DataMemberAttribute()> _
    Public Property CoState As Nullable(Of Integer)
        Get
            Return _CoState
        End Get
        Set
            Me.ReportPropertyChanging("CoState")
            ' Nullable value types use the single-argument overload, and Nothing passes through as
            ' an empty Nullable.
            _CoState = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CoState")
        End Set
    End Property
    Private _CoState As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(), _
     DataMemberAttribute()> _
    Public Property CoZip As String
        Get
            Return _CoZip
        End Get
        Set
            Me.ReportPropertyChanging("CoZip")
            _CoZip = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CoZip")
        End Set
    End Property
    Private _CoZip As String
    
    <EdmScalarPropertyAttribute(), _
     DataMemberAttribute()> _
    Public Property CoContact1 As String
        Get
            Return _CoContact1
        End Get
        Set
            Me.ReportPropertyChanging("CoContact1")
            _CoContact1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CoContact1")
        End Set
    End Property
    Private _CoContact1 As String
    
    <EdmScalarPropertyAttribute(), _
     DataMemberAttribute()> _
    Public Property CoPhone1 As String
        Get
            Return _CoPhone1
        End Get
        Set
            Me.ReportPropertyChanging("CoPhone1")
            _CoPhone1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CoPhone1")
        End Set
    End Property
    Private _CoPhone1 As String
    
    <EdmScalarPropertyAttribute(), _
     DataMemberAttribute()> _
    Public Property CoFax1 As String
        Get
            Return _CoFax1
        End Get
        Set
            Me.ReportPropertyChanging("CoFax1")
            _CoFax1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CoFax1")
        End Set
    End Property
    Private _CoFax1 As String
    
    <EdmScalarPropertyAttribute(), _
     DataMemberAttribute()> _
    Public Property CoEmail1 As String
        Get
            Return _CoEmail1
        End Get
        Set
            Me.ReportPropertyChanging("CoEmail1")
            _CoEmail1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CoEmail1")
        End Set
    End Property
    Private _CoEmail1 As String
    
    ''' <summary>
    ''' CoLogo is the only property whose getter goes through StructuralObject.GetValidValue instead
    ''' of returning the field directly. Any change to this pair should keep the getter and setter
    ''' using those helpers.
    ''' </summary>
    <EdmScalarPropertyAttribute(), _
     DataMemberAttribute()> _
    Public Property CoLogo As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._CoLogo)
        End Get
        Set
            Me.ReportPropertyChanging("CoLogo")
            ' The nullable flag is True here as well, so setting CoLogo to Nothing clears the
            ' stored array.
            Me._CoLogo = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CoLogo")
        End Set
    End Property
    Private _CoLogo As Byte()
    
    <EdmScalarPropertyAttribute(), _
     DataMemberAttribute()> _
    Public Property DefService As Nullable(Of Integer)
        Get
            Return _DefService
        End Get
        Set
            Me.ReportPropertyChanging("DefService")
            _DefService = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DefService")
        End Set
    End Property
    Private _DefService As Nullable(Of Integer)
    
    ''' <summary>
    ''' Being Nullable(Of Boolean), CompanyStatus has three states: True, False and Nothing. A test
    ''' such as If CompanyStatus Then treats Nothing like False, so code that must tell the two
    ''' apart should check HasValue.
    ''' </summary>
    <EdmScalarPropertyAttribute(), _
     DataMemberAttribute()> _
    Public Property CompanyStatus As Nullable(Of Boolean)
        Get
            Return _CompanyStatus
        End Get
        Set
            Me.ReportPropertyChanging("CompanyStatus")
            _CompanyStatus = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CompanyStatus")
        End Set
    End Property
    Private _CompanyStatus As Nullable(Of Boolean)
    
    <EdmScalarPropertyAttribute(), _
     DataMemberAttribute()> _
    Public Property Work_No As String
        Get
            Return _Work_No
        End Get
        Set
            Me.ReportPropertyChanging("Work_No")
            _Work_No = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Work_No")
        End Set
    End Property
    Private _Work_No As String
    
    <EdmScalarPropertyAttribute(), _
     DataMemberAttribute()> _
    Public Property CCSerialNum As String
        Get
            Return _CCSerialNum
        End Get
        Set
            Me.ReportPropertyChanging("CCSerialNum")
            _CCSerialNum = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CCSerialNum")
        End Set
    End Property
    Private _CCSerialNum As String
    
    ''' <summary>
    ''' UseCCService is a Nullable(Of Byte), so a stored value lies between 0 and 255. Assigning 256
    ''' or a negative number fails at conversion before the setter runs.
    ''' </summary>
    <EdmScalarPropertyAttribute(), _
     DataMemberAttribute()> _
    Public Property UseCCService As Nullable(Of Byte)
        Get
            Return _UseCCService
        End Get
        Set
            Me.ReportPropertyChanging("UseCCService")
            _UseCCService = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UseCCService")
        End Set
    End Property
    Private _UseCCService As Nullable(Of Byte)
    
    ''' <summary>
    ''' PreAuthorize has the same Nullable(Of Byte) range and nullability as UseCCService, and the
    ''' setter validates it the same way.
    ''' </summary>
    <EdmScalarPropertyAttribute(), _
     DataMemberAttribute()> _
    Public Property PreAuthorize As Nullable(Of Byte)
        Get
            Return _PreAuthorize
        End Get
        Set
            Me.ReportPropertyChanging("PreAuthorize")
            _PreAuthorize = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PreAuthorize")
        End Set
    End Property
    Private _PreAuthorize As Nullable(Of Byte)
    
    <EdmScalarPropertyAttribute(), _
     DataMemberAttribute()> _
    Public Property AcceptedCards As String
        Get
            Return _AcceptedCards
        End Get
        Set
            Me.ReportPropertyChanging("AcceptedCards")
            _AcceptedCards = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AcceptedCards")
        End Set
    End Property
    Private _AcceptedCards As String
    
    ''' <summary>
    ''' CCPassword is an ordinary mapped string. It is tracked, serialized and returned like every
    ''' other DataMember property.
    ''' </summary>
    <EdmScalarPropertyAttribute(), _
     DataMemberAttribute()> _
    Public Property CCPassword As String
        Get
            Return _CCPassword
        End Get
        Set
            Me.ReportPropertyChanging("CCPassword")
            _CCPassword = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CCPassword")
        End Set
    End Property
    Private _CCPassword As String
    
    ''' <summary>
    ''' AVSPassword follows the same nullable-string path as CCPassword, with no other handling in
    ''' the setter.
    ''' </summary>
    <EdmScalarPropertyAttribute(), _
     DataMemberAttribute()> _
    Public Property AVSPassword As String
        Get
            Return _AVSPassword
        End Get
        Set
            Me.ReportPropertyChanging("AVSPassword")
            _AVSPassword = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AVSPassword")
        End Set
    End Property
    Private _AVSPassword As String
    
    ''' <summary>
    ''' PricingOptions is a nullable Integer whose meaning is not defined in this class. The setter
    ''' stores whatever it is given, with no range check beyond the type.
    ''' </summary>
    <EdmScalarPropertyAttribute(), _
     DataMemberAttribute()> _
    Public Property PricingOptions As Nullable(Of Integer)
        Get
            Return _PricingOptions
        End Get
        Set
            Me.ReportPropertyChanging("PricingOptions")
            _PricingOptions = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PricingOptions")
        End Set
    End Property
    Private _PricingOptions As Nullable(Of Integer)
    
    ''' <summary>
    ''' PromptOptions is stored the same way as PricingOptions: a nullable Integer with no limits
    ''' checked here.
    ''' </summary>
    <EdmScalarPropertyAttribute(), _
     DataMemberAttribute()> _
    Public Property PromptOptions As Nullable(Of Integer)
        Get
            Return _PromptOptions
        End Get
        Set
            Me.ReportPropertyChanging("PromptOptions")
            _PromptOptions = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PromptOptions")
        End Set
    End Property
    Private _PromptOptions As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(), _
     DataMemberAttribute()> _
    Public Property CoCountry As String
        Get
            Return _CoCountry
        End Get
        Set
            Me.ReportPropertyChanging("CoCountry")
            _CoCountry = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CoCountry")
        End Set
    End Property
    Private _CoCountry As String
    
    ''' <summary>
    ''' BSCompany_ID is an ordinary nullable scalar, not a key or navigation property. Nothing in
    ''' this class links it to another entity.
    ''' </summary>
    <EdmScalarPropertyAttribute(), _
     DataMemberAttribute()> _
    Public Property BSCompany_ID As Nullable(Of Integer)
        Get
            Return _BSCompany_ID
        End Get
        Set
            Me.ReportPropertyChanging("BSCompany_ID")
            _BSCompany_ID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("BSCompany_ID")
        End Set
    End Property
    Private _BSCompany_ID As Nullable(Of Integer)
    
    ''' <summary>
    ''' DefInvoiceMsg and DefStateMsg below are free-text nullable strings, and no length limit is
    ''' applied in the setter.
    ''' </summary>
    <EdmScalarPropertyAttribute(), _
     DataMemberAttribute()> _
    Public Property DefInvoiceMsg As String
        Get
            Return _DefInvoiceMsg
        End Get
        Set
            Me.ReportPropertyChanging("DefInvoiceMsg")
            _DefInvoiceMsg = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DefInvoiceMsg")
        End Set
    End Property
    Private _DefInvoiceMsg As String
    
    <EdmScalarPropertyAttribute(), _
     DataMemberAttribute()> _
    Public Property DefStateMsg As String
        Get
            Return _DefStateMsg
        End Get
        Set
            Me.ReportPropertyChanging("DefStateMsg")
            _DefStateMsg = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DefStateMsg")
        End Set
    End Property
    Private _DefStateMsg As String
    
    ''' <summary>
    ''' DALevel is a Nullable(Of Short), so a stored value lies between -32768 and 32767. Wider
    ''' integers must be narrowed before assignment or the conversion will fail.
    ''' </summary>
    <EdmScalarPropertyAttribute(), _
     DataMemberAttribute()> _
    Public Property DALevel As Nullable(Of Short)
        Get
            Return _DALevel
        End Get
        Set
            Me.ReportPropertyChanging("DALevel")
            _DALevel = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DALevel")
        End Set
    End Property
    Private _DALevel As Nullable(Of Short)
    
    ''' <summary>
    ''' QBVersion uses the same Nullable(Of Short) range as DALevel. The setter applies no further
    ''' check.
    ''' </summary>
    <EdmScalarPropertyAttribute(), _
     DataMemberAttribute()> _
    Public Property QBVersion As Nullable(Of Short)
        Get
            Return _QBVersion
        End Get
        Set
            Me.ReportPropertyChanging("QBVersion")
            _QBVersion = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("QBVersion")
        End Set
    End Property
    Private _QBVersion As Nullable(Of Short)
    
    ''' <summary>
    ''' A Single keeps about 7 significant digits. For a two-digit latitude such as 40.71277, that
    ''' leaves roughly 5 decimal places, and any further digits are rounded away.
    ''' </summary>
    <EdmScalarPropertyAttribute(), _
     DataMemberAttribute()> _
    Public Property CoLat As Nullable(Of Single)
        Get
            Return _CoLat
        End Get
        Set
            Me.ReportPropertyChanging("CoLat")
            _CoLat = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CoLat")
        End Set
    End Property
    Private _CoLat As Nullable(Of Single)
    
    ''' <summary>
    ''' CoLong has the same Single precision as CoLat. A three-digit longitude such as -122.4194
    ''' keeps only about 4 decimal places.
    ''' </summary>
    <EdmScalarPropertyAttribute(), _
     DataMemberAttribute()> _
    Public Property CoLong As Nullable(Of Single)
        Get
            Return _CoLong
        End Get
        Set
            Me.ReportPropertyChanging("CoLong")
            ' Each coordinate is set separately, so each raises its own pair of notifications. A
            ' listener can see one coordinate updated before the other.
            _CoLong = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CoLong")
        End Set
    End Property
    ''' <summary>
    ''' Like every backing field here, this one starts as Nothing until the setter or the context
    ''' fills it.
    ''' </summary>
    Private _CoLong As Nullable(Of Single)

    #End Region
End Class
