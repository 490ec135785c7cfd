Option Strict Off
Option Explicit On

Imports System.Data.Entity.Core.Objects.DataClasses

'''<summary>
'''There are no comments for RenbeVio.Accounting.DataEntities.DAAdminEntities in the schema.
'''</summary>
Partial Public Class DAAdminEntities
    Inherits Global.System.Data.Entity.Core.Objects.ObjectContext
    '''<summary>
    '''Initializes a new DAAdminEntities object using the connection string found in the 'DAAdminEntities' section of the application configuration file.
    '''</summary>
    Public Sub New()
        MyBase.New("name=DAAdminEntities", "DAAdminEntities")
    End Sub

    '''<summary>
    '''Initialize a new DAAdminEntities object.
    '''</summary>
    Public Sub New(ByVal connectionString As String)
        MyBase.New(connectionString, "DAAdminEntities")
    End Sub

    '''<summary>
    '''Initialize a new DAAdminEntities object.
    '''</summary>
    Public Sub New(ByVal connection As Global.System.Data.Entity.Core.EntityClient.EntityConnection)
        MyBase.New(connection, "DAAdminEntities")
    End Sub

    '''<summary>
    '''There are no comments for DACompany in the schema.
    '''</summary>
    Public ReadOnly Property DACompany() As Global.System.Data.Entity.Core.Objects.ObjectQuery(Of DACompany)
        Get
            If (Me._DACompany Is Nothing) Then
                Me._DACompany = MyBase.CreateQuery(Of DACompany)("[DACompany]", New Global.System.Data.Entity.Core.Objects.ObjectParameter(-1) {})
            End If
            Return Me._DACompany
        End Get
    End Property
    Private _DACompany As Global.System.Data.Entity.Core.Objects.ObjectQuery(Of DACompany)

    '''<summary>
    '''There are no comments for DAUser in the schema.
    '''</summary>
    Public ReadOnly Property DAUser() As Global.System.Data.Entity.Core.Objects.ObjectQuery(Of DAUser)
        Get
            If (Me._DAUser Is Nothing) Then
                Me._DAUser = MyBase.CreateQuery(Of DAUser)("[DAUser]", New Global.System.Data.Entity.Core.Objects.ObjectParameter(-1) {})
            End If
            Return Me._DAUser
        End Get
    End Property
    Private _DAUser As Global.System.Data.Entity.Core.Objects.ObjectQuery(Of DAUser)

    '''<summary>
    '''There are no comments for LocateLog in the schema.
    '''</summary>
    Public ReadOnly Property LocateLog() As Global.System.Data.Entity.Core.Objects.ObjectQuery(Of LocateLog)
        Get
            If (Me._LocateLog Is Nothing) Then
                Me._LocateLog = MyBase.CreateQuery(Of LocateLog)("[LocateLog]", New Global.System.Data.Entity.Core.Objects.ObjectParameter(-1) {})
            End If
            Return Me._LocateLog
        End Get
    End Property
    Private _LocateLog As Global.System.Data.Entity.Core.Objects.ObjectQuery(Of LocateLog)

    '''<summary>
    '''There are no comments for DACompany in the schema.
    '''</summary>
    Public Sub AddToDACompany(ByVal dACompany As DACompany)
        MyBase.AddObject("DACompany", dACompany)
    End Sub

    '''<summary>
    '''There are no comments for DAUser in the schema.
    '''</summary>
    Public Sub AddToDAUser(ByVal dAUser As DAUser)
        MyBase.AddObject("DAUser", dAUser)
    End Sub

    '''<summary>
    '''There are no comments for LocateLog in the schema.
    '''</summary>
    Public Sub AddToLocateLog(ByVal locateLog As LocateLog)
        MyBase.AddObject("LocateLog", locateLog)
    End Sub
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true),  _
 Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="DAAdminModel", Name:="DACompany")>  _
Partial Public Class DACompany
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    '''<summary>
    '''Create a new DACompany object.
    '''</summary>
    '''<param name="bSCompany_ID">Initial value of the BSCompany_ID property.</param>
    '''<param name="serverSideGPS">Initial value of the ServerSideGPS property.</param>
    Public Shared Function CreateDACompany(ByVal bSCompany_ID As Integer, ByVal serverSideGPS As Boolean) As DACompany
        Dim dACompany As DACompany = New DACompany
        dACompany.BSCompany_ID = bSCompany_ID
        dACompany.ServerSideGPS = serverSideGPS
        Return dACompany
    End Function
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    Public Property BSCompany_ID() As Integer
        Get
            Return Me._BSCompany_ID
        End Get
        Set(ByVal value As Integer)
            Me.ReportPropertyChanging("BSCompany_ID")
            Me._BSCompany_ID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("BSCompany_ID")
        End Set
    End Property
    Private _BSCompany_ID As Integer
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CallCenterWaitWarning() As Global.System.Nullable(Of Integer)
        Get
            Return Me._CallCenterWaitWarning
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("CallCenterWaitWarning")
            Me._CallCenterWaitWarning = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CallCenterWaitWarning")
        End Set
    End Property
    Private _CallCenterWaitWarning As Global.System.Nullable(Of Integer)
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CoActive() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._CoActive
        End Get
        Set(ByVal value As Global.System.Nullable(Of Boolean))
            Me.ReportPropertyChanging("CoActive")
            Me._CoActive = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CoActive")
        End Set
    End Property
    Private _CoActive As Global.System.Nullable(Of Boolean)
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CoAddress1() As String
        Get
            Return Me._CoAddress1
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("CoAddress1")
            Me._CoAddress1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CoAddress1")
        End Set
    End Property
    Private _CoAddress1 As String
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CoAddress2() As String
        Get
            Return Me._CoAddress2
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("CoAddress2")
            Me._CoAddress2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CoAddress2")
        End Set
    End Property
    Private _CoAddress2 As String
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CoAltBillType() As String
        Get
            Return Me._CoAltBillType
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("CoAltBillType")
            Me._CoAltBillType = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CoAltBillType")
        End Set
    End Property
    Private _CoAltBillType As String
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CoAltCCExpDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._CoAltCCExpDate
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("CoAltCCExpDate")
            Me._CoAltCCExpDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CoAltCCExpDate")
        End Set
    End Property
    Private _CoAltCCExpDate As Global.System.Nullable(Of Date)
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CoAltCCNum() As String
        Get
            Return Me._CoAltCCNum
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("CoAltCCNum")
            Me._CoAltCCNum = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CoAltCCNum")
        End Set
    End Property
    Private _CoAltCCNum As String
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CoBillType() As String
        Get
            Return Me._CoBillType
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("CoBillType")
            Me._CoBillType = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CoBillType")
        End Set
    End Property
    Private _CoBillType As String
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CoCCExpDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._CoCCExpDate
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("CoCCExpDate")
            Me._CoCCExpDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CoCCExpDate")
        End Set
    End Property
    Private _CoCCExpDate As Global.System.Nullable(Of Date)
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CoCCNum() As String
        Get
            Return Me._CoCCNum
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("CoCCNum")
            Me._CoCCNum = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CoCCNum")
        End Set
    End Property
    Private _CoCCNum As String
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CoCity() As String
        Get
            Return Me._CoCity
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("CoCity")
            Me._CoCity = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CoCity")
        End Set
    End Property
    Private _CoCity As String
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CoContact() As String
        Get
            Return Me._CoContact
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("CoContact")
            Me._CoContact = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CoContact")
        End Set
    End Property
    Private _CoContact As String
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CoCountry() As String
        Get
            Return Me._CoCountry
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("CoCountry")
            Me._CoCountry = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CoCountry")
        End Set
    End Property
    Private _CoCountry As String
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CoDatabase() As String
        Get
            Return Me._CoDatabase
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("CoDatabase")
            Me._CoDatabase = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CoDatabase")
        End Set
    End Property
    Private _CoDatabase As String
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CoDAUserCount() As Global.System.Nullable(Of Short)
        Get
            Return Me._CoDAUserCount
        End Get
        Set(ByVal value As Global.System.Nullable(Of Short))
            Me.ReportPropertyChanging("CoDAUserCount")
            Me._CoDAUserCount = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CoDAUserCount")
        End Set
    End Property
    Private _CoDAUserCount As Global.System.Nullable(Of Short)
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CoEmail() As String
        Get
            Return Me._CoEmail
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("CoEmail")
            Me._CoEmail = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CoEmail")
        End Set
    End Property
    Private _CoEmail As String
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CoFax() As String
        Get
            Return Me._CoFax
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("CoFax")
            Me._CoFax = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CoFax")
        End Set
    End Property
    Private _CoFax As String
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CoMainSQL() As String
        Get
            Return Me._CoMainSQL
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("CoMainSQL")
            Me._CoMainSQL = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CoMainSQL")
        End Set
    End Property
    Private _CoMainSQL As String
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CoName() As String
        Get
            Return Me._CoName
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("CoName")
            Me._CoName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CoName")
        End Set
    End Property
    Private _CoName As String
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CoNextBillingDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._CoNextBillingDate
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("CoNextBillingDate")
            Me._CoNextBillingDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CoNextBillingDate")
        End Set
    End Property
    Private _CoNextBillingDate As Global.System.Nullable(Of Date)
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CoOptions() As Global.System.Nullable(Of Integer)
        Get
            Return Me._CoOptions
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("CoOptions")
            Me._CoOptions = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CoOptions")
        End Set
    End Property
    Private _CoOptions As Global.System.Nullable(Of Integer)
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CoOrigStartDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._CoOrigStartDate
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("CoOrigStartDate")
            Me._CoOrigStartDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CoOrigStartDate")
        End Set
    End Property
    Private _CoOrigStartDate As Global.System.Nullable(Of Date)
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CoPagerEmail() As String
        Get
            Return Me._CoPagerEmail
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("CoPagerEmail")
            Me._CoPagerEmail = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CoPagerEmail")
        End Set
    End Property
    Private _CoPagerEmail As String
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CoPhone() As String
        Get
            Return Me._CoPhone
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("CoPhone")
            Me._CoPhone = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CoPhone")
        End Set
    End Property
    Private _CoPhone As String
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CoReportSQL() As String
        Get
            Return Me._CoReportSQL
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("CoReportSQL")
            Me._CoReportSQL = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CoReportSQL")
        End Set
    End Property
    Private _CoReportSQL As String
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CoReportURL() As String
        Get
            Return Me._CoReportURL
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("CoReportURL")
            Me._CoReportURL = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CoReportURL")
        End Set
    End Property
    Private _CoReportURL As String
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CoState() As String
        Get
            Return Me._CoState
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("CoState")
            Me._CoState = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CoState")
        End Set
    End Property
    Private _CoState As String
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CoZip() As String
        Get
            Return Me._CoZip
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("CoZip")
            Me._CoZip = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CoZip")
        End Set
    End Property
    Private _CoZip As String
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DAAUser_ID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._DAAUser_ID
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("DAAUser_ID")
            Me._DAAUser_ID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DAAUser_ID")
        End Set
    End Property
    Private _DAAUser_ID As Global.System.Nullable(Of Integer)
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DALevel() As Global.System.Nullable(Of Short)
        Get
            Return Me._DALevel
        End Get
        Set(ByVal value As Global.System.Nullable(Of Short))
            Me.ReportPropertyChanging("DALevel")
            Me._DALevel = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DALevel")
        End Set
    End Property
    Private _DALevel As Global.System.Nullable(Of Short)
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    Public Property ServerSideGPS() As Boolean
        Get
            Return Me._ServerSideGPS
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("ServerSideGPS")
            Me._ServerSideGPS = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ServerSideGPS")
        End Set
    End Property
    Private _ServerSideGPS As Boolean
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property ThirdPartyAccessId() As Global.System.Nullable(Of Integer)
        Get
            Return Me._ThirdPartyAccessId
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("ThirdPartyAccessId")
            Me._ThirdPartyAccessId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ThirdPartyAccessId")
        End Set
    End Property
    Private _ThirdPartyAccessId As Global.System.Nullable(Of Integer)
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property TowMagicID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._TowMagicID
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("TowMagicID")
            Me._TowMagicID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TowMagicID")
        End Set
    End Property
    Private _TowMagicID As Global.System.Nullable(Of Integer)

End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true),  _
 Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="AccountDBModel", Name:="LineItems")>  _
Partial Public Class LineItems
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    '''<summary>
    '''Create a new LineItems object.
    '''</summary>
    '''<param name="lineItemId">Initial value of the LineItemId property.</param>
    '''<param name="itemPrice">Initial value of the ItemPrice property.</param>
    '''<param name="createdDate">Initial value of the CreatedDate property.</param>
    '''<param name="createdBy">Initial value of the CreatedBy property.</param>
    Public Shared Function CreateLineItems(ByVal lineItemId As Integer, ByVal itemPrice As Decimal, ByVal createdDate As Date, ByVal createdBy As System.Guid) As LineItems
        Dim lineItems As LineItems = New LineItems
        lineItems.LineItemId = lineItemId
        lineItems.ItemPrice = itemPrice
        lineItems.CreatedDate = createdDate
        lineItems.CreatedBy = createdBy
        Return lineItems
    End Function
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    Public Property LineItemId() As Integer
        Get
            Return Me._LineItemId
        End Get
        Set(ByVal value As Integer)
            Me.ReportPropertyChanging("LineItemId")
            Me._LineItemId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LineItemId")
        End Set
    End Property
    Private _LineItemId As Integer
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    Public Property ItemPrice() As Decimal
        Get
            Return Me._ItemPrice
        End Get
        Set(ByVal value As Decimal)
            Me.ReportPropertyChanging("ItemPrice")
            Me._ItemPrice = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ItemPrice")
        End Set
    End Property
    Private _ItemPrice As Decimal
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    Public Property CreatedDate() As Date
        Get
            Return Me._CreatedDate
        End Get
        Set(ByVal value As Date)
            Me.ReportPropertyChanging("CreatedDate")
            Me._CreatedDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CreatedDate")
        End Set
    End Property
    Private _CreatedDate As Date
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    Public Property CreatedBy() As System.Guid
        Get
            Return Me._CreatedBy
        End Get
        Set(ByVal value As System.Guid)
            Me.ReportPropertyChanging("CreatedBy")
            Me._CreatedBy = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CreatedBy")
        End Set
    End Property
    Private _CreatedBy As System.Guid
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property ServiceName() As String
        Get
            Return Me._ServiceName
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("ServiceName")
            Me._ServiceName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ServiceName")
        End Set
    End Property
    Private _ServiceName As String
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property QBProductId() As String
        Get
            Return Me._QBProductId
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("QBProductId")
            Me._QBProductId = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("QBProductId")
        End Set
    End Property
    Private _QBProductId As String
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property Comments() As String
        Get
            Return Me._Comments
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("Comments")
            Me._Comments = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Comments")
        End Set
    End Property
    Private _Comments As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("AccountDBModel", "FK_LineItems_Invoices", "Invoices"),  _
     Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property Invoices() As Invoices
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Invoices)("AccountDBModel.FK_LineItems_Invoices", "Invoices").Value
        End Get
        Set(ByVal value As Invoices)
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Invoices)("AccountDBModel.FK_LineItems_Invoices", "Invoices").Value = value
        End Set
    End Property
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property InvoicesReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Invoices)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Invoices)("AccountDBModel.FK_LineItems_Invoices", "Invoices")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Invoices))
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Invoices)("AccountDBModel.FK_LineItems_Invoices", "Invoices", value)
            End If
        End Set
    End Property

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.xml.serialization.XmlIgnore(), _
     global.System.xml.serialization.SoapIgnore(), _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("AccountDBModel", "AccountPaymentMethodsLineItems", "AccountPaymentMethods")>  _
    Public Property AccountPaymentMethods() As AccountPaymentMethods
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AccountPaymentMethods)("AccountDBModel.AccountPaymentMethodsLineItems", "AccountPaymentMethods").Value
        End Get
        Set(ByVal value As AccountPaymentMethods)
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AccountPaymentMethods)("AccountDBModel.AccountPaymentMethodsLineItems", "AccountPaymentMethods").Value = value
        End Set
    End Property
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AccountPaymentMethodsReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of AccountPaymentMethods)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AccountPaymentMethods)("AccountDBModel.AccountPaymentMethodsLineItems", "AccountPaymentMethods")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of AccountPaymentMethods))
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of AccountPaymentMethods)("AccountDBModel.AccountPaymentMethodsLineItems", "AccountPaymentMethods", value)
            End If
        End Set
    End Property

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.xml.serialization.XmlIgnore(), _
     global.System.xml.serialization.SoapIgnore(), _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("AccountDBModel", "AccountServicesLineItems", "AccountServices")> Public Property AccountServices() As AccountServices
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AccountServices)("AccountDBModel.AccountServicesLineItems", "AccountServices").Value
        End Get
        Set(ByVal value As AccountServices)
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AccountServices)("AccountDBModel.AccountServicesLineItems", "AccountServices").Value = value
        End Set
    End Property
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()> Public Property AccountServicesReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of AccountServices)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AccountServices)("AccountDBModel.AccountServicesLineItems", "AccountServices")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of AccountServices))
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of AccountServices)("AccountDBModel.AccountServicesLineItems", "AccountServices", value)
            End If
        End Set
    End Property

End Class
