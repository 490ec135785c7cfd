Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

'''<summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="DAAdminModel", Name:="DAUser")> _
<Serializable()> _
<DataContractAttribute(IsReference:=True)> _
Public Class DAUser
    Inherits EntityObject
    '''<summary>
    ''' Create a new DAUser object.
    '''</summary>
    '''<param name="login_password">Initial value of Login_password.</param>
    '''<param name="uConnected">Initial value of UConnected.</param>
    '''<param name="user_ID">Initial value of User_ID.</param>
    Public Shared Function CreateDAUser(ByVal login_password As String, ByVal uConnected As Boolean, ByVal user_ID As Integer) As DAUser
        ' The factory sets only the three members the model marks non-nullable. Every other
        ' property stays Nothing, which is written as NULL on insert. The object is detached until
        ' it is added to a context. IsReference:=True on the class makes the
        ' DataContractSerializer write each instance once and refer back to it on repeats.
        Dim newUser As DAUser = New DAUser
        ' This goes through the setter, so a Nothing password throws ConstraintException here,
        ' before the entity ever reaches a context.
        newUser.Login_password = login_password
        ' UConnected is a plain Boolean field that already reads False, so only True changes
        ' anything here.
        newUser.UConnected = uConnected
        ' User_ID is the entity key. Set it before attaching, because the change tracker rejects a
        ' key change on an attached entity that is not in the Added state.
        newUser.User_ID = user_ID
        Return newUser
    End Function
    '''<summary>
    ''' There are no comments for Property BSCompany_ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property BSCompany_ID() As Nullable(Of Integer)
        Get
            ' The getter returns the field without touching any context, so a detached or
            ' deserialized instance reads the same values as a tracked one.
            Return _BSCompany_ID
        End Get
        Set
            ' Changing must run before the field is written so the tracker can read the original
            ' value. Swapping the order would record the new value as the original. The name
            ' string must match the EDM property name exactly, or the tracker throws
            ' ArgumentException.
            ReportPropertyChanging("BSCompany_ID")
            ' For a Nullable value SetValidValue passes the value through, and Nothing clears the
            ' column to NULL. No equality check is made, so assigning the current value still
            ' reports a change.
            _BSCompany_ID = StructuralObject.SetValidValue(value)
            ' This completes the change. It raises PropertyChanged and, on an attached entity,
            ' marks the property Modified so SaveChanges includes it in the update.
            ReportPropertyChanged("BSCompany_ID")
        End Set
    End Property
    ''' <summary>
    ''' This is the backing field. Writing it directly skips both Report calls, so an attached
    ''' entity would not save the change and bound listeners would not hear of it.
    ''' </summary>
    Private _BSCompany_ID As Nullable(Of Integer)
    '''<summary>
    ''' There are no comments for Property CallCenterUser in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property CallCenterUser() As Nullable(Of Boolean)
        Get
            Return _CallCenterUser
        End Get
        Set
            ReportPropertyChanging("CallCenterUser")
            _CallCenterUser = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CallCenterUser")
        End Set
    End Property
    Private _CallCenterUser As Nullable(Of Boolean)
    '''<summary>
    ''' There are no comments for Property Company_ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property Company_ID() As Nullable(Of Integer)
        Get
            Return _Company_ID
        End Get
        Set
            ReportPropertyChanging("Company_ID")
            _Company_ID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Company_ID")
        End Set
    End Property
    Private _Company_ID As Nullable(Of Integer)
    '''<summary>
    ''' There are no comments for Property CoWebMgmt in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property CoWebMgmt() As Nullable(Of Boolean)
        Get
            Return _CoWebMgmt
        End Get
        Set
            ReportPropertyChanging("CoWebMgmt")
            _CoWebMgmt = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CoWebMgmt")
        End Set
    End Property
    Private _CoWebMgmt As Nullable(Of Boolean)
    '''<summary>
    ''' There are no comments for Property DeletedFlag in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property DeletedFlag() As Nullable(Of Boolean)
        Get
            Return _DeletedFlag
        End Get
        Set
            ReportPropertyChanging("DeletedFlag")
            _DeletedFlag = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DeletedFlag")
        End Set
    End Property
    Private _DeletedFlag As Nullable(Of Boolean)
    '''<summary>
    ''' There are no comments for Property Division_ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property Division_ID() As Nullable(Of Integer)
        Get
            Return _Division_ID
        End Get
        Set
            ReportPropertyChanging("Division_ID")
            _Division_ID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Division_ID")
        End Set
    End Property
    Private _Division_ID As Nullable(Of Integer)
    '''<summary>
    ''' There are no comments for Property HostIP in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property HostIP() As String
        Get
            Return _HostIP
        End Get
        Set
            ReportPropertyChanging("HostIP")
            ' The True argument lets this optional string column take Nothing. The non-nullable
            ' Login_password passes False instead.
            _HostIP = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("HostIP")
        End Set
    End Property
    Private _HostIP As String
    '''<summary>
    ''' There are no comments for Property LinkedDriverId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property LinkedDriverId() As Nullable(Of Integer)
        Get
            Return _LinkedDriverId
        End Get
        Set
            ReportPropertyChanging("LinkedDriverId")
            _LinkedDriverId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("LinkedDriverId")
        End Set
    End Property
    Private _LinkedDriverId As Nullable(Of Integer)
    '''<summary>
    ''' There are no comments for Property Login_password in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=False), _
    DataMemberAttribute()> _
    Public Property Login_password() As String
        Get
            Return _Login_password
        End Get
        Set
            ReportPropertyChanging("Login_password")
            ' False makes SetValidValue throw ConstraintException when value is Nothing, enforcing
            ' the non-nullable column in memory rather than at SaveChanges.
            _Login_password = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Login_password")
        End Set
    End Property
    Private _Login_password As String
    '''<summary>
    ''' There are no comments for Property SuperUser in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property SuperUser() As Nullable(Of Boolean)
        Get
            Return _SuperUser
        End Get
        Set
            ReportPropertyChanging("SuperUser")
            _SuperUser = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SuperUser")
        End Set
    End Property
    Private _SuperUser As Nullable(Of Boolean)
    '''<summary>
    ''' There are no comments for Property TCPConnectID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property TCPConnectID() As Nullable(Of Short)
        Get
            Return _TCPConnectID
        End Get
        Set
            ReportPropertyChanging("TCPConnectID")
            _TCPConnectID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TCPConnectID")
        End Set
    End Property
    ''' <summary>
    ''' TCPConnectID, TCPControlIndex, UBSStatus, UserType, WorkStart and WorkEnd are Short. Under
    ''' VB's default overflow checking, CShort of an Integer outside -32768 to 32767 throws
    ''' OverflowException. For example, CShort(40000) fails before this setter is reached.
    ''' </summary>
    Private _TCPConnectID As Nullable(Of Short)
    '''<summary>
    ''' There are no comments for Property TCPControlIndex in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property TCPControlIndex() As Nullable(Of Short)
        Get
            Return _TCPControlIndex
        End Get
        Set
            ReportPropertyChanging("TCPControlIndex")
            _TCPControlIndex = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TCPControlIndex")
        End Set
    End Property
    Private _TCPControlIndex As Nullable(Of Short)
    '''<summary>
    ''' There are no comments for Property TCPServerIP in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property TCPServerIP() As String
        Get
            Return _TCPServerIP
        End Get
        Set
            ReportPropertyChanging("TCPServerIP")
            _TCPServerIP = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("TCPServerIP")
        End Set
    End Property
    Private _TCPServerIP As String
    '''<summary>
    ''' There are no comments for Property TowLienPassword in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property TowLienPassword() As String
        Get
            Return _TowLienPassword
        End Get
        Set
            ReportPropertyChanging("TowLienPassword")
            _TowLienPassword = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("TowLienPassword")
        End Set
    End Property
    Private _TowLienPassword As String
    '''<summary>
    ''' There are no comments for Property TowLienUserID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property TowLienUserID() As String
        Get
            Return _TowLienUserID
        End Get
        Set
            ReportPropertyChanging("TowLienUserID")
            _TowLienUserID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("TowLienUserID")
        End Set
    End Property
    Private _TowLienUserID As String
    '''<summary>
    ''' There are no comments for Property UBSStatus in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property UBSStatus() As Nullable(Of Short)
        Get
            Return _UBSStatus
        End Get
        Set
            ReportPropertyChanging("UBSStatus")
            _UBSStatus = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UBSStatus")
        End Set
    End Property
    Private _UBSStatus As Nullable(Of Short)
    '''<summary>
    ''' There are no comments for Property UCoAdmin in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property UCoAdmin() As Nullable(Of Boolean)
        Get
            Return _UCoAdmin
        End Get
        Set
            ReportPropertyChanging("UCoAdmin")
            _UCoAdmin = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UCoAdmin")
        End Set
    End Property
    Private _UCoAdmin As Nullable(Of Boolean)
    '''<summary>
    ''' There are no comments for Property UComments in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property UComments() As String
        Get
            Return _UComments
        End Get
        Set
            ReportPropertyChanging("UComments")
            _UComments = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("UComments")
        End Set
    End Property
    Private _UComments As String
    '''<summary>
    ''' There are no comments for Property UConnected in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=False), _
    DataMemberAttribute()> _
    Public Property UConnected() As Boolean
        Get
            Return _UConnected
        End Get
        Set
            ReportPropertyChanging("UConnected")
            _UConnected = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UConnected")
        End Set
    End Property
    ''' <summary>
    ''' This is a non-nullable Boolean, so it can never hold an unknown state. A new instance reads
    ''' False until set.
    ''' </summary>
    Private _UConnected As Boolean
    '''<summary>
    ''' There are no comments for Property UCoReadOnlyUser in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property UCoReadOnlyUser() As Nullable(Of Boolean)
        Get
            Return _UCoReadOnlyUser
        End Get
        Set
            ReportPropertyChanging("UCoReadOnlyUser")
            _UCoReadOnlyUser = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UCoReadOnlyUser")
        End Set
    End Property
    Private _UCoReadOnlyUser As Nullable(Of Boolean)
    '''<summary>
    ''' There are no comments for Property UDepartment in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property UDepartment() As Nullable(Of Integer)
        Get
            Return _UDepartment
        End Get
        Set
            ReportPropertyChanging("UDepartment")
            _UDepartment = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UDepartment")
        End Set
    End Property
    Private _UDepartment As Nullable(Of Integer)
    '''<summary>
    ''' There are no comments for Property UFirstName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property UFirstName() As String
        Get
            Return _UFirstName
        End Get
        Set
            ReportPropertyChanging("UFirstName")
            _UFirstName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("UFirstName")
        End Set
    End Property
    Private _UFirstName As String
    '''<summary>
    ''' There are no comments for Property ULastConnect in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property ULastConnect() As Nullable(Of Date)
        Get
            ' Nothing stores NULL. SetValidValue passes a Date through unchanged, so no time zone
            ' conversion happens in this setter.
            Return _ULastConnect
        End Get
        Set
            ReportPropertyChanging("ULastConnect")
            _ULastConnect = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ULastConnect")
        End Set
    End Property
    Private _ULastConnect As Nullable(Of Date)
    '''<summary>
    ''' There are no comments for Property ULastName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property ULastName() As String
        Get
            Return _ULastName
        End Get
        Set
            ReportPropertyChanging("ULastName")
            _ULastName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ULastName")
        End Set
    End Property
    Private _ULastName As String
    '''<summary>
    ''' There are no comments for Property UMidName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property UMidName() As String
        Get
            Return _UMidName
        End Get
        Set
            ReportPropertyChanging("UMidName")
            _UMidName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("UMidName")
        End Set
    End Property
    Private _UMidName As String
    '''<summary>
    ''' There are no comments for Property UProgVersion in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property UProgVersion() As String
        Get
            Return _UProgVersion
        End Get
        Set
            ReportPropertyChanging("UProgVersion")
            _UProgVersion = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("UProgVersion")
        End Set
    End Property
    Private _UProgVersion As String
    '''<summary>
    ''' There are no comments for Property User_ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
    DataMemberAttribute()> _
    Public Property User_ID() As Integer
        Get
            Return _User_ID
        End Get
        Set
            ReportPropertyChanging("User_ID")
            ' This setter reports every assignment without comparing values. On a tracked entity
            ' that is not in the Added state, even assigning the same key value is rejected by the
            ' tracker.
            _User_ID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("User_ID")
        End Set
    End Property
    ''' <summary>
    ''' The key reads 0 until set; nothing here assigns or validates it.
    ''' </summary>
    Private _User_ID As Integer
    '''<summary>
    ''' There are no comments for Property UserFullName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property UserFullName() As String
        Get
            Return _UserFullName
        End Get
        Set
            ReportPropertyChanging("UserFullName")
            _UserFullName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("UserFullName")
        End Set
    End Property
    Private _UserFullName As String
    '''<summary>
    ''' There are no comments for Property UserHostName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property UserHostName() As String
        Get
            Return _UserHostName
        End Get
        Set
            ReportPropertyChanging("UserHostName")
            _UserHostName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("UserHostName")
        End Set
    End Property
    Private _UserHostName As String
    '''<summary>
    ''' There are no comments for Property UserHostOS in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property UserHostOS() As String
        Get
            Return _UserHostOS
        End Get
        Set
            ReportPropertyChanging("UserHostOS")
            _UserHostOS = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("UserHostOS")
        End Set
    End Property
    Private _UserHostOS As String
    '''<summary>
    ''' There are no comments for Property UserLoginID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property UserLoginID() As String
        Get
            Return _UserLoginID
        End Get
        Set
            ReportPropertyChanging("UserLoginID")
            _UserLoginID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("UserLoginID")
        End Set
    End Property
    Private _UserLoginID As String
    '''<summary>
    ''' There are no comments for Property UserName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property UserName() As String
        Get
            Return _UserName
        End Get
        Set
            ReportPropertyChanging("UserName")
            _UserName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("UserName")
        End Set
    End Property
    Private _UserName As String
    '''<summary>
    ''' There are no comments for Property UserTCPSocket in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property UserTCPSocket() As Nullable(Of Integer)
        Get
            Return _UserTCPSocket
        End Get
        Set
            ReportPropertyChanging("UserTCPSocket")
            _UserTCPSocket = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserTCPSocket")
        End Set
    End Property
    ''' <summary>
    ''' UserTCPSocket is an Integer while TCPConnectID and TCPControlIndex are Short, so copying a
    ''' socket value into either needs a range check first.
    ''' </summary>
    Private _UserTCPSocket As Nullable(Of Integer)
    '''<summary>
    ''' There are no comments for Property UserType in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property UserType() As Nullable(Of Short)
        Get
            Return _UserType
        End Get
        Set
            ReportPropertyChanging("UserType")
            _UserType = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserType")
        End Set
    End Property
    Private _UserType As Nullable(Of Short)
    '''<summary>
    ''' There are no comments for Property USettings in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property USettings() As String
        Get
            Return _USettings
        End Get
        Set
            ReportPropertyChanging("USettings")
            _USettings = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("USettings")
        End Set
    End Property
    Private _USettings As String
    '''<summary>
    ''' There are no comments for Property UStatus in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property UStatus() As Nullable(Of Integer)
        Get
            Return _UStatus
        End Get
        Set
            ReportPropertyChanging("UStatus")
            _UStatus = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UStatus")
        End Set
    End Property
    Private _UStatus As Nullable(Of Integer)
    '''<summary>
    ''' There are no comments for Property USupportTech in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property USupportTech() As Nullable(Of Boolean)
        Get
            Return _USupportTech
        End Get
        Set
            ReportPropertyChanging("USupportTech")
            _USupportTech = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("USupportTech")
        End Set
    End Property
    Private _USupportTech As Nullable(Of Boolean)
    '''<summary>
    ''' There are no comments for Property UTaskController in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property UTaskController() As Nullable(Of Boolean)
        Get
            Return _UTaskController
        End Get
        Set
            ReportPropertyChanging("UTaskController")
            _UTaskController = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UTaskController")
        End Set
    End Property
    Private _UTaskController As Nullable(Of Boolean)
    '''<summary>
    ''' There are no comments for Property UToken in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property UToken() As String
        Get
            Return _UToken
        End Get
        Set
            ReportPropertyChanging("UToken")
            _UToken = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("UToken")
        End Set
    End Property
    Private _UToken As String
    '''<summary>
    ''' There are no comments for Property WinStickerUserID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property WinStickerUserID() As String
        Get
            Return _WinStickerUserID
        End Get
        Set
            ReportPropertyChanging("WinStickerUserID")
            _WinStickerUserID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("WinStickerUserID")
        End Set
    End Property
    ''' <summary>
    ''' Like the other optional strings, this accepts Nothing and any length. Length limits, if any,
    ''' surface only when the store rejects the row.
    ''' </summary>
    Private _WinStickerUserID As String
    '''<summary>
    ''' There are no comments for Property WorkDays in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property WorkDays() As String
        Get
            Return _WorkDays
        End Get
        Set
            ReportPropertyChanging("WorkDays")
            _WorkDays = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("WorkDays")
        End Set
    End Property
    ''' <summary>
    ''' WorkDays is stored as given. No format or content is checked here.
    ''' </summary>
    Private _WorkDays As String
    '''<summary>
    ''' There are no comments for Property WorkEnd in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property WorkEnd() As Nullable(Of Short)
        Get
            Return _WorkEnd
        End Get
        Set
            ReportPropertyChanging("WorkEnd")
            _WorkEnd = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("WorkEnd")
        End Set
    End Property
    ''' <summary>
    ''' Any Short is accepted. Nothing here requires WorkEnd to follow WorkStart or either to fall
    ''' in a particular range.
    ''' </summary>
    Private _WorkEnd As Nullable(Of Short)
    '''<summary>
    ''' There are no comments for Property WorkStart in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property WorkStart() As Nullable(Of Short)
        Get
            Return _WorkStart
        End Get
        Set
            ReportPropertyChanging("WorkStart")
            _WorkStart = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("WorkStart")
        End Set
    End Property
    Private _WorkStart As Nullable(Of Short)
    '''<summary>
    ''' There are no comments for Property ClientType in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property ClientType() As Nullable(Of Byte)
        Get
            Return _ClientType
        End Get
        Set
            ReportPropertyChanging("ClientType")
            _ClientType = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClientType")
        End Set
    End Property
    ''' <summary>
    ''' ClientType is a Byte, so only 0 to 255 fit. CByte(256) throws OverflowException, and a
    ''' negative value cannot be stored.
    ''' </summary>
    Private _ClientType As Nullable(Of Byte)
    '''<summary>
    ''' There are no comments for Property ConnectionId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property ConnectionId() As Nullable(Of Guid)
        Get
            Return _ConnectionId
        End Get
        Set
            ReportPropertyChanging("ConnectionId")
            _ConnectionId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ConnectionId")
        End Set
    End Property
    ''' <summary>
    ''' Nothing stores NULL. The setter applies no other check to the Guid.
    ''' </summary>
    Private _ConnectionId As Nullable(Of Guid)

End Class
