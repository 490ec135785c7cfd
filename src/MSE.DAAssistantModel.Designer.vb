Option Strict Off
Option Explicit On

Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Data.Entity.Core.EntityClient
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

<EdmEntityTypeAttribute(NamespaceName:="DAAssistantModel", Name:="DAAMC")>  _
<DataContractAttribute(IsReference:=true),  _
 Serializable()>  _
Public Class DAAMC
    Inherits EntityObject
    <EdmScalarProperty(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property BSMC_ID() As Integer
        Get
            Return Me._BSMC_ID
        End Get
        Set(ByVal value As Integer)
            Me.ReportPropertyChanging("BSMC_ID")
            Me._BSMC_ID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("BSMC_ID")
        End Set
    End Property
    Private _BSMC_ID As Integer
    
    <EdmScalarProperty(),  _
     DataMemberAttribute()>  _
    Public Property MCKey() As String
        Get
            Return Me._MCKey
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("MCKey")
            Me._MCKey = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MCKey")
        End Set
    End Property
    Private _MCKey As String
    
    <EdmScalarProperty(),  _
     DataMemberAttribute()>  _
    Public Property MCName() As String
        Get
            Return Me._MCName
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("MCName")
            Me._MCName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MCName")
        End Set
    End Property
    Private _MCName As String
    
    <EdmScalarProperty(),  _
     DataMemberAttribute()>  _
    Public Property MCAddr() As String
        Get
            Return Me._MCAddr
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("MCAddr")
            Me._MCAddr = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MCAddr")
        End Set
    End Property
    Private _MCAddr As String
    
    <EdmScalarProperty(),  _
     DataMemberAttribute()>  _
    Public Property MCCity() As String
        Get
            Return Me._MCCity
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("MCCity")
            Me._MCCity = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MCCity")
        End Set
    End Property
    Private _MCCity As String
    
    <EdmScalarProperty(),  _
     DataMemberAttribute()>  _
    Public Property MCState() As String
        Get
            Return Me._MCState
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("MCState")
            Me._MCState = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MCState")
        End Set
    End Property
    Private _MCState As String
    
    <EdmScalarProperty(),  _
     DataMemberAttribute()>  _
    Public Property MCZip() As String
        Get
            Return Me._MCZip
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("MCZip")
            Me._MCZip = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MCZip")
        End Set
    End Property
    Private _MCZip As String
    
    <EdmScalarProperty(),  _
     DataMemberAttribute()>  _
    Public Property MCPhone() As String
        Get
            Return Me._MCPhone
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("MCPhone")
            Me._MCPhone = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MCPhone")
        End Set
    End Property
    Private _MCPhone As String
    
    <EdmScalarProperty(),  _
     DataMemberAttribute()>  _
    Public Property MCFax() As String
        Get
            Return Me._MCFax
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("MCFax")
            Me._MCFax = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MCFax")
        End Set
    End Property
    Private _MCFax As String
    
    <EdmScalarProperty(),  _
     DataMemberAttribute()>  _
    Public Property MCEmail() As String
        Get
            Return Me._MCEmail
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("MCEmail")
            Me._MCEmail = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MCEmail")
        End Set
    End Property
    Private _MCEmail As String
    
    <EdmScalarProperty(),  _
     DataMemberAttribute()>  _
    Public Property MCRemarks() As String
        Get
            Return Me._MCRemarks
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("MCRemarks")
            Me._MCRemarks = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MCRemarks")
        End Set
    End Property
    Private _MCRemarks As String
    
    <EdmScalarProperty(),  _
     DataMemberAttribute()>  _
    Public Property MCListenPort() As Global.System.Nullable(Of Integer)
        Get
            Return Me._MCListenPort
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("MCListenPort")
            Me._MCListenPort = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("MCListenPort")
        End Set
    End Property
    Private _MCListenPort As Global.System.Nullable(Of Integer)
    
    <EdmScalarProperty(),  _
     DataMemberAttribute()>  _
    Public Property MCSendPort() As Global.System.Nullable(Of Integer)
        Get
            Return Me._MCSendPort
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("MCSendPort")
            Me._MCSendPort = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("MCSendPort")
        End Set
    End Property
    Private _MCSendPort As Global.System.Nullable(Of Integer)
    
    <EdmScalarProperty(),  _
     DataMemberAttribute()>  _
    Public Property MCWebServUrl() As String
        Get
            Return Me._MCWebServUrl
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("MCWebServUrl")
            Me._MCWebServUrl = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MCWebServUrl")
        End Set
    End Property
    Private _MCWebServUrl As String
    
    <EdmScalarProperty(),  _
     DataMemberAttribute()>  _
    Public Property MCWebServName() As String
        Get
            Return Me._MCWebServName
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("MCWebServName")
            Me._MCWebServName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MCWebServName")
        End Set
    End Property
    Private _MCWebServName As String
    
    <EdmScalarProperty(),  _
     DataMemberAttribute()>  _
    Public Property MCWebServPort() As String
        Get
            Return Me._MCWebServPort
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("MCWebServPort")
            Me._MCWebServPort = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MCWebServPort")
        End Set
    End Property
    Private _MCWebServPort As String
    
    <EdmScalarProperty(),  _
     DataMemberAttribute()>  _
    Public Property MCHeaderUserName() As String
        Get
            Return Me._MCHeaderUserName
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("MCHeaderUserName")
            Me._MCHeaderUserName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MCHeaderUserName")
        End Set
    End Property
    Private _MCHeaderUserName As String
    
    <EdmScalarProperty(),  _
     DataMemberAttribute()>  _
    Public Property MCHeaderPassword() As String
        Get
            Return Me._MCHeaderPassword
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("MCHeaderPassword")
            Me._MCHeaderPassword = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MCHeaderPassword")
        End Set
    End Property
    Private _MCHeaderPassword As String
    
    <EdmScalarProperty(),  _
     DataMemberAttribute()>  _
    Public Property MCUseTestUrl() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._MCUseTestUrl
        End Get
        Set(ByVal value As Global.System.Nullable(Of Boolean))
            Me.ReportPropertyChanging("MCUseTestUrl")
            Me._MCUseTestUrl = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("MCUseTestUrl")
        End Set
    End Property
    Private _MCUseTestUrl As Global.System.Nullable(Of Boolean)
    
    <EdmScalarProperty(),  _
     DataMemberAttribute()>  _
    Public Property MCProviderRespTimeLimit() As Global.System.Nullable(Of Short)
        Get
            Return Me._MCProviderRespTimeLimit
        End Get
        Set(ByVal value As Global.System.Nullable(Of Short))
            Me.ReportPropertyChanging("MCProviderRespTimeLimit")
            Me._MCProviderRespTimeLimit = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("MCProviderRespTimeLimit")
        End Set
    End Property
    Private _MCProviderRespTimeLimit As Global.System.Nullable(Of Short)
    
    <EdmScalarProperty(),  _
     DataMemberAttribute()>  _
    Public Property MCProviderAddTimeLimit() As Global.System.Nullable(Of Short)
        Get
            Return Me._MCProviderAddTimeLimit
        End Get
        Set(ByVal value As Global.System.Nullable(Of Short))
            Me.ReportPropertyChanging("MCProviderAddTimeLimit")
            Me._MCProviderAddTimeLimit = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("MCProviderAddTimeLimit")
        End Set
    End Property
    Private _MCProviderAddTimeLimit As Global.System.Nullable(Of Short)
    
    <EdmScalarProperty(),  _
     DataMemberAttribute()>  _
    Public Property MCThirdPartyID() As String
        Get
            Return Me._MCThirdPartyID
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("MCThirdPartyID")
            Me._MCThirdPartyID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MCThirdPartyID")
        End Set
    End Property
    Private _MCThirdPartyID As String
    
    <EdmScalarProperty(),  _
     DataMemberAttribute()>  _
    Public Property MCTestWebServUrl() As String
        Get
            Return Me._MCTestWebServUrl
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("MCTestWebServUrl")
            Me._MCTestWebServUrl = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MCTestWebServUrl")
        End Set
    End Property
    Private _MCTestWebServUrl As String
    
    <EdmScalarProperty(),  _
     DataMemberAttribute()>  _
    Public Property MCTestWebServName() As String
        Get
            Return Me._MCTestWebServName
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("MCTestWebServName")
            Me._MCTestWebServName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MCTestWebServName")
        End Set
    End Property
    Private _MCTestWebServName As String
    
    <EdmScalarProperty(),  _
     DataMemberAttribute()>  _
    Public Property MCTestWebServPort() As String
        Get
            Return Me._MCTestWebServPort
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("MCTestWebServPort")
            Me._MCTestWebServPort = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MCTestWebServPort")
        End Set
    End Property
    Private _MCTestWebServPort As String
    
    <EdmScalarProperty(),  _
     DataMemberAttribute()>  _
    Public Property MCUseSoapHeaderAuth() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._MCUseSoapHeaderAuth
        End Get
        Set(ByVal value As Global.System.Nullable(Of Boolean))
            Me.ReportPropertyChanging("MCUseSoapHeaderAuth")
            Me._MCUseSoapHeaderAuth = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("MCUseSoapHeaderAuth")
        End Set
    End Property
    Private _MCUseSoapHeaderAuth As Global.System.Nullable(Of Boolean)
    
    <EdmScalarProperty(),  _
     DataMemberAttribute()>  _
    Public Property MCAutoRequestPhoneCall() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._MCAutoRequestPhoneCall
        End Get
        Set(ByVal value As Global.System.Nullable(Of Boolean))
            Me.ReportPropertyChanging("MCAutoRequestPhoneCall")
            Me._MCAutoRequestPhoneCall = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("MCAutoRequestPhoneCall")
        End Set
    End Property
    Private _MCAutoRequestPhoneCall As Global.System.Nullable(Of Boolean)
    
    ''' <summary>
    '''Create a new DAAMC object.
    ''' </summary>
    ''' <param name="bSMC_ID">Initial value of the BSMC_ID property.</param>
    Public Shared Function CreateDAAMC(ByVal bSMC_ID As Integer) As DAAMC
        Dim newDaamc As New DAAMC()
        newDaamc.BSMC_ID = bSMC_ID
        Return newDaamc
    End Function
    
End Class

Partial Public Class DAAssistantEntities
    Inherits ObjectContext
    '''<summary>
    '''Initializes a new DAAssistantEntities object using the connection string found in the 'DAAssistantEntities' section of the application configuration file.
    '''</summary>
    Public Sub New()
        MyBase.New("name=DAAssistantEntities", "DAAssistantEntities")
        Me.OnContextCreated
    End Sub
    '''<summary>
    '''Initialize a new DAAssistantEntities object.
    '''</summary>
    Public Sub New(ByVal connectionString As String)
        MyBase.New(connectionString, "DAAssistantEntities")
        Me.OnContextCreated
    End Sub
    '''<summary>
    '''Initialize a new DAAssistantEntities object.
    '''</summary>
    Public Sub New(ByVal connection As EntityConnection)
        MyBase.New(connection, "DAAssistantEntities")
        Me.OnContextCreated
    End Sub
    Partial Private Sub OnContextCreated()
    End Sub
    Public ReadOnly Property DAAMC() As ObjectQuery(Of DAAMC)
        Get
            If (Me._DAAMC Is Nothing) Then
                Me._DAAMC = MyBase.CreateQuery(Of DAAMC)("[DAAMC]")
            End If
            Return Me._DAAMC
        End Get
    End Property
    Private _DAAMC As ObjectQuery(Of DAAMC)
    Public ReadOnly Property DAAUser() As ObjectQuery(Of DAAUser)
        Get
            If (Me._DAAUser Is Nothing) Then
                Me._DAAUser = MyBase.CreateQuery(Of DAAUser)("[DAAUser]")
            End If
            Return Me._DAAUser
        End Get
    End Property
    Private _DAAUser As ObjectQuery(Of DAAUser)
    Public ReadOnly Property DAAUserMC() As ObjectQuery(Of DAAUserMC)
        Get
            If (Me._DAAUserMC Is Nothing) Then
                Me._DAAUserMC = MyBase.CreateQuery(Of DAAUserMC)("[DAAUserMC]")
            End If
            Return Me._DAAUserMC
        End Get
    End Property
    Private _DAAUserMC As ObjectQuery(Of DAAUserMC)
    Public ReadOnly Property DDCallLog() As ObjectQuery(Of DDCallLog)
        Get
            If (Me._DDCallLog Is Nothing) Then
                Me._DDCallLog = MyBase.CreateQuery(Of DDCallLog)("[DDCallLog]")
            End If
            Return Me._DDCallLog
        End Get
    End Property
    Private _DDCallLog As ObjectQuery(Of DDCallLog)
    Public Sub AddToDAAMC(ByVal dAAMC As DAAMC)
        MyBase.AddObject("DAAMC", dAAMC)
    End Sub
    Public Sub AddToDAAUser(ByVal dAAUser As DAAUser)
        MyBase.AddObject("DAAUser", dAAUser)
    End Sub
    Public Sub AddToDAAUserMC(ByVal dAAUserMC As DAAUserMC)
        MyBase.AddObject("DAAUserMC", dAAUserMC)
    End Sub
    Public Sub AddToDDCallLog(ByVal dDCallLog As DDCallLog)
        MyBase.AddObject("DDCallLog", dDCallLog)
    End Sub
End Class
