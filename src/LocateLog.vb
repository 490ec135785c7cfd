Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
'''<summary>
''' No Metadata Documentation available.
''' </summary>
<Serializable(), _
 DataContractAttribute(IsReference:=True), _
 EdmEntityTypeAttribute(NamespaceName:="DAAdminModel", Name:="LocateLog")> _
Public Class LocateLog
    Inherits EntityObject
    '''<summary>
    ''' Create a new LocateLog object.
    '''</summary>
    '''<param name="bSCompany_ID">Initial value of BSCompany_ID.</param>
    '''<param name="isSuccess">Initial value of IsSuccess.</param>
    '''<param name="locateLogId">Initial value of LocateLogId.</param>
    '''<param name="operationDate">Initial value of OperationDate.</param>
    '''<param name="operationType">Initial value of OperationType.</param>
    '''<param name="user_ID">Initial value of User_ID.</param>
    Public Shared Function CreateLocateLog(ByVal bSCompany_ID As Integer, ByVal isSuccess As Boolean, ByVal locateLogId As Integer, ByVal operationDate As Date, ByVal operationType As String, ByVal user_ID As Integer) As LocateLog
        ' The factory sets the six members the model marks non-nullable. ConfirmationCode,
        ' ErrorMessage, PhoneNumber and Token stay Nothing and are written as NULL.
        Dim newLog As LocateLog = New LocateLog
        newLog.BSCompany_ID = bSCompany_ID
        newLog.IsSuccess = isSuccess
        ' LocateLogId is the key. Assign it before the entity is attached, as the tracker rejects
        ' key changes on attached entities not in the Added state.
        newLog.LocateLogId = locateLogId
        newLog.OperationDate = operationDate
        ' A Nothing operationType throws ConstraintException here, because the OperationType
        ' setter passes False to SetValidValue.
        newLog.OperationType = operationType
        newLog.User_ID = user_ID
        Return newLog
    End Function
    '''<summary>
    ''' There are no comments for Property BSCompany_ID in the schema.
    '''</summary>
    <DataMemberAttribute(), EdmScalarPropertyAttribute(IsNullable:=False)> _
    Public Property BSCompany_ID() As Integer
        Get
            Return _BSCompany_ID
        End Get
        Set(ByVal value As Integer)
            ' The name string must match the EDM property name exactly. Changing must precede the
            ' write so the tracker captures the original value.
            ReportPropertyChanging("BSCompany_ID")
            _BSCompany_ID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("BSCompany_ID")
        End Set
    End Property
    ''' <summary>
    ''' This is a non-nullable Integer, unlike DAUser.BSCompany_ID, so it cannot hold NULL. An unset
    ''' value reads 0.
    ''' </summary>
    Private _BSCompany_ID As Integer
    '''<summary>
    ''' There are no comments for Property ConfirmationCode in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property ConfirmationCode() As String
        Get
            Return _ConfirmationCode
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ConfirmationCode")
            _ConfirmationCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ConfirmationCode")
        End Set
    End Property
    Private _ConfirmationCode As String
    '''<summary>
    ''' There are no comments for Property ErrorMessage in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property ErrorMessage() As String
        Get
            Return _ErrorMessage
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ErrorMessage")
            _ErrorMessage = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ErrorMessage")
        End Set
    End Property
    Private _ErrorMessage As String
    '''<summary>
    ''' There are no comments for Property IsSuccess in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=False), _
    DataMemberAttribute()> _
    Public Property IsSuccess() As Boolean
        Get
            Return _IsSuccess
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("IsSuccess")
            ' IsSuccess and ErrorMessage are independent columns. Nothing here requires an error
            ' text when IsSuccess is False.
            _IsSuccess = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IsSuccess")
        End Set
    End Property
    Private _IsSuccess As Boolean
    '''<summary>
    ''' There are no comments for Property LocateLogId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
    DataMemberAttribute()> _
    Public Property LocateLogId() As Integer
        Get
            Return _LocateLogId
        End Get
        Set(ByVal value As Integer)
            ' This is reported even when the value is unchanged, so on a tracked entity not in the
            ' Added state any assignment to the key throws.
            ReportPropertyChanging("LocateLogId")
            _LocateLogId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("LocateLogId")
        End Set
    End Property
    Private _LocateLogId As Integer
    '''<summary>
    ''' There are no comments for Property OperationDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=False), _
    DataMemberAttribute()> _
    Public Property OperationDate() As Date
        Get
            Return _OperationDate
        End Get
        Set(ByVal value As Date)
            ReportPropertyChanging("OperationDate")
            _OperationDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("OperationDate")
        End Set
    End Property
    ''' <summary>
    ''' OperationDate is a non-nullable Date. If never set it holds Date.MinValue rather than NULL.
    ''' </summary>
    Private _OperationDate As Date
    '''<summary>
    ''' There are no comments for Property OperationType in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=False), _
    DataMemberAttribute()> _
    Public Property OperationType() As String
        Get
            Return _OperationType
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("OperationType")
            _OperationType = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("OperationType")
        End Set
    End Property
    Private _OperationType As String
    '''<summary>
    ''' There are no comments for Property PhoneNumber in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property PhoneNumber() As String
        Get
            Return _PhoneNumber
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("PhoneNumber")
            _PhoneNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PhoneNumber")
        End Set
    End Property
    Private _PhoneNumber As String
    '''<summary>
    ''' There are no comments for Property Token in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), _
    DataMemberAttribute()> _
    Public Property Token() As String
        Get
            Return _Token
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Token")
            _Token = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Token")
        End Set
    End Property
    Private _Token As String
    '''<summary>
    ''' There are no comments for Property User_ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=False), _
    DataMemberAttribute()> _
    Public Property User_ID() As Integer
        Get
            Return _User_ID
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("User_ID")
            _User_ID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("User_ID")
        End Set
    End Property
    Private _User_ID As Integer
End Class
