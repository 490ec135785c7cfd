Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Administrator user entity keyed by a Guid rather than by Login. Nothing in this class keeps
''' Login values unique.
''' </summary>
<Serializable()> _
<DataContract(IsReference:=True)> _
<EdmEntityType(NamespaceName:="AccountDBModel", Name:="AdminUsers")> _
Public Class AdminUsers
    Inherits EntityObject

    ''' <summary>
    ''' Backing fields. Three are Nullable(Of T), so LastLogin, LoginToken and IsAccountManager can
    ''' stay Nothing for the life of the object.
    ''' </summary>
    Private _UserId As Guid
    Private _Login As String
    Private _Password As String
    Private _LastLogin As DateTime?
    Private _LoginToken As Guid?
    ''' <summary>
    ''' Three-valued: True, False or Nothing. Nothing is distinct from False wherever the flag is
    ''' tested.
    ''' </summary>
    Private _IsAccountManager As Boolean?

    <DebuggerNonUserCode()> _
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Login and Password are required, and Nothing for either throws ConstraintException.
    ''' LastLogin, LoginToken and IsAccountManager start as Nothing.
    ''' </summary>
    Public Shared Function CreateAdminUsers(ByVal userId As Guid, ByVal login As String, ByVal password As String) As AdminUsers
        ' Login is assigned before Password, so a Nothing login throws first and a Nothing
        ' password is never examined.
        Dim adminUsers As New AdminUsers()
        adminUsers.UserId = userId
        adminUsers.Login = login
        adminUsers.Password = password
        Return adminUsers
    End Function

    ''' <summary>
    ''' Entity key. Any Guid is accepted. Once the entity is attached and past the Added state,
    ''' Entity Framework refuses a change to it.
    ''' </summary>
    <DataMember()> _
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)> _
    Public Property UserId() As Guid
        Get
            Return _UserId
        End Get
        Set(ByVal value As Guid)
            ' Reported before the assignment so the tracker can record the old key value.
            ReportPropertyChanging("UserId")
            _UserId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserId")
        End Set
    End Property

    <DataMember()> _
    <EdmScalarProperty(IsNullable:=False)> _
    Public Property Login() As String
        Get
            Return _Login
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Login")
            ' False makes Nothing throw ConstraintException. No trimming, case folding or length
            ' check is applied.
            _Login = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Login")
        End Set
    End Property

    <EdmScalarProperty(IsNullable:=False)> _
    <DataMember()> _
    Public Property Password() As String
        Get
            Return _Password
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Password")
            ' Only Nothing is rejected. An empty string is accepted.
            _Password = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Password")
        End Set
    End Property

    <DataMember()> _
    <EdmScalarProperty()> _
    Public Property LastLogin() As DateTime?
        Get
            Return _LastLogin
        End Get
        Set(ByVal value As DateTime?)
            ReportPropertyChanging("LastLogin")
            ' Nothing means no login is recorded. The DateTime is stored as given, without time
            ' zone conversion.
            _LastLogin = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("LastLogin")
        End Set
    End Property

    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property LoginToken() As Guid?
        Get
            Return _LoginToken
        End Get
        Set(ByVal value As Guid?)
            ' Nothing is a valid state for the token, separate from any Guid value.
            ReportPropertyChanging("LoginToken")
            _LoginToken = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("LoginToken")
        End Set
    End Property

    <DataMember()> _
    <EdmScalarProperty()> _
    Public Property IsAccountManager() As Boolean?
        Get
            Return _IsAccountManager
        End Get
        Set(ByVal value As Boolean?)
            ReportPropertyChanging("IsAccountManager")
            ' SetValidValue returns the nullable Boolean unchanged, so assigning Nothing clears
            ' the flag.
            _IsAccountManager = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IsAccountManager")
        End Set
    End Property

    ''' <summary>
    ''' Serialized through DataContract and ignored by XmlSerializer and SOAP formatting. With
    ''' IsReference:=True, shared objects are written once and referred to afterwards.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("AccountDBModel", "FK_AccountManagers_AdminUsers", "AccountManagers")> _
    Public Property AccountManagers() As EntityCollection(Of AccountManagers)
        Get
            ' Rows linked to this user through the AccountManagers table. This class does not keep
            ' them consistent with the IsAccountManager flag.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AccountManagers)("AccountDBModel.FK_AccountManagers_AdminUsers", "AccountManagers")
        End Get
        Set(ByVal value As EntityCollection(Of AccountManagers))
            ' Nothing is ignored, so the collection cannot be cleared by assignment. A non-null
            ' collection is registered as this end of FK_AccountManagers_AdminUsers.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AccountManagers)("AccountDBModel.FK_AccountManagers_AdminUsers", "AccountManagers", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Single-valued navigation over FK_AdminUsers_Contacts, read and written through the same
    ''' EntityReference that ContactsReference exposes.
    ''' </summary>
    <DataMember()> _
    <SoapIgnore()> _
    <XmlIgnore()> _
    <EdmRelationshipNavigationProperty("AccountDBModel", "FK_AdminUsers_Contacts", "Contacts")> _
    Public Property Contacts() As Contacts
        Get
            ' Nothing whenever the contact is not present in the context, not only when no contact
            ' is linked.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Contacts)("AccountDBModel.FK_AdminUsers_Contacts", "Contacts").Value
        End Get
        Set(ByVal value As Contacts)
            ' Setting Nothing removes the link to the contact, and setting an entity replaces the
            ' current link. The change is recorded on the reference, not on a scalar property of
            ' this class.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Contacts)("AccountDBModel.FK_AdminUsers_Contacts", "Contacts").Value = value
        End Set
    End Property

    ''' <summary>
    ''' The EntityReference itself, hidden from property grids. Use its Load method to fetch the
    ''' contact explicitly when Contacts returns Nothing because the contact has not been brought
    ''' into the context.
    ''' </summary>
    <Browsable(False)> _
    <DataMember()> _
    Public Property ContactsReference() As EntityReference(Of Contacts)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Contacts)("AccountDBModel.FK_AdminUsers_Contacts", "Contacts")
        End Get
        Set(ByVal value As EntityReference(Of Contacts))
            ' Unlike the Contacts setter, this one ignores Nothing. A non-null reference, such as
            ' a deserialized one, is registered for FK_AdminUsers_Contacts.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Contacts)("AccountDBModel.FK_AdminUsers_Contacts", "Contacts", value)
            End If
        End Set
    End Property

End Class
