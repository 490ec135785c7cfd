Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Postal address entity. Accounts reach it over two separate associations, and payment methods
''' over a third.
''' </summary>
<Serializable()> _
<DataContract(IsReference:=True)> _
<EdmEntityType(NamespaceName:="AccountDBModel", Name:="Addresses")> _
Public Class Addresses
    Inherits EntityObject

    ''' <summary>
    ''' Backing fields. The String fields start as Nothing, including the required ones, because the
    ''' constructor bypasses the setters. Only CreateAddresses or an explicit assignment fills them.
    ''' </summary>
    Private _AddressId As Integer
    Private _Line1 As String
    Private _Line2 As String
    Private _City As String
    Private _State As String
    Private _Zip As String
    ''' <summary>
    ''' Nullable Single, where Nothing means no coordinate. Near latitude 47 the step between stored
    ''' values is 2^-18, about 0.0000038 degrees.
    ''' </summary>
    Private _Latitude As Single?
    Private _Longitude As Single?
    ''' <summary>
    ''' CreatedDate and CreatedBy are non-nullable value types, so an instance never holds Nothing
    ''' for them. If unset, they keep their type's default.
    ''' </summary>
    Private _CreatedDate As DateTime
    Private _CreatedBy As Guid
    Private _Country As String

    ''' <summary>
    ''' The bare constructor leaves every required string as Nothing. Callers that skip
    ''' CreateAddresses must set Line1, City, State, Zip and Country themselves, or those fields
    ''' stay Nothing.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Line2, Latitude and Longitude are optional and left out. Every string argument here is
    ''' required, and Nothing throws ConstraintException in its setter, so a half-filled object is
    ''' never returned.
    ''' </summary>
    Public Shared Function CreateAddresses(ByVal addressId As Integer, ByVal line1 As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal createdDate As DateTime, ByVal createdBy As Guid, ByVal country As String) As Addresses
        ' Assignments run in parameter order. The first Nothing string among line1, city, state,
        ' zip and country throws and stops the rest.
        Dim addresses As New Addresses()
        addresses.AddressId = addressId
        addresses.Line1 = line1
        addresses.City = city
        addresses.State = state
        addresses.Zip = zip
        addresses.CreatedDate = createdDate
        addresses.CreatedBy = createdBy
        addresses.Country = country
        Return addresses
    End Function

    ''' <summary>
    ''' Entity key. The setter accepts any Integer, including zero or a negative value.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMember()> _
    Public Property AddressId() As Integer
        Get
            Return _AddressId
        End Get
        Set(ByVal value As Integer)
            ' Raised before the assignment so the tracker can keep the original key. Entity
            ' Framework refuses a key change once the entity is attached and no longer in the
            ' Added state.
            ReportPropertyChanging("AddressId")
            _AddressId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AddressId")
        End Set
    End Property

    <EdmScalarProperty(IsNullable:=False)> _
    <DataMember()> _
    Public Property Line1() As String
        Get
            Return _Line1
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Line1")
            ' Only Nothing is rejected. An empty string passes.
            _Line1 = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Line1")
        End Set
    End Property

    ''' <summary>
    ''' Optional second line. The True argument lets Nothing through, so Line2 is cleared by
    ''' assigning Nothing.
    ''' </summary>
    <DataMember()> _
    <EdmScalarProperty()> _
    Public Property Line2() As String
        Get
            Return _Line2
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Line2")
            _Line2 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Line2")
        End Set
    End Property

    <DataMember()> _
    <EdmScalarProperty(IsNullable:=False)> _
    Public Property City() As String
        Get
            Return _City
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("City")
            ' Same rule as Line1: Nothing throws ConstraintException after ReportPropertyChanging
            ' has run, and the old City value stays.
            _City = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("City")
        End Set
    End Property

    <EdmScalarProperty(IsNullable:=False)> _
    <DataMember()> _
    Public Property State() As String
        Get
            Return _State
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("State")
            _State = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("State")
        End Set
    End Property

    ''' <summary>
    ''' Held as text, so a code such as 02134 keeps its leading zero and non-numeric postal codes
    ''' are accepted. No format is checked here.
    ''' </summary>
    <EdmScalarProperty(IsNullable:=False)> _
    <DataMember()> _
    Public Property Zip() As String
        Get
            Return _Zip
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Zip")
            _Zip = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Zip")
        End Set
    End Property

    ''' <summary>
    ''' Single keeps about seven significant digits. A longitude near 122 degrees is stored in steps
    ''' of 2^-17, about 0.0000076 degrees or under a metre, so extra decimals are rounded away.
    ''' Latitude and Longitude are separate nullables, and nothing stops one being set without the
    ''' other.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property Latitude() As Single?
        Get
            Return _Latitude
        End Get
        Set(ByVal value As Single?)
            ReportPropertyChanging("Latitude")
            ' SetValidValue returns a nullable Single unchanged and makes no range check, so a
            ' value such as 200 is stored as is.
            _Latitude = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Latitude")
        End Set
    End Property

    <DataMember()> _
    <EdmScalarProperty()> _
    Public Property Longitude() As Single?
        Get
            Return _Longitude
        End Get
        Set(ByVal value As Single?)
            ReportPropertyChanging("Longitude")
            ' As with Latitude, no bound is applied. A value outside -180 to 180 is stored
            ' unchanged.
            _Longitude = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Longitude")
        End Set
    End Property

    <DataMember()> _
    <EdmScalarProperty(IsNullable:=False)> _
    Public Property CreatedDate() As DateTime
        Get
            Return _CreatedDate
        End Get
        Set(ByVal value As DateTime)
            ReportPropertyChanging("CreatedDate")
            ' The DateTime is taken as given, with its Kind untouched. No conversion to local or
            ' UTC time happens here.
            _CreatedDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CreatedDate")
        End Set
    End Property

    <EdmScalarProperty(IsNullable:=False)> _
    <DataMember()> _
    Public Property CreatedBy() As Guid
        Get
            Return _CreatedBy
        End Get
        Set(ByVal value As Guid)
            ReportPropertyChanging("CreatedBy")
            ' Any Guid is accepted. Nothing here checks that it names an existing user.
            _CreatedBy = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CreatedBy")
        End Set
    End Property

    <DataMember()> _
    <EdmScalarProperty(IsNullable:=False)> _
    Public Property Country() As String
        Get
            Return _Country
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Country")
            ' Country is required free text, and no list of allowed values is checked here.
            _Country = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Country")
        End Set
    End Property

    ''' <summary>
    ''' Payment methods linked through FK_AccountPaymentMethods_Addresses. Serialized through
    ''' DataContract only; XmlSerializer and SOAP formatting skip it, so those formats do not follow
    ''' the entity graph.
    ''' </summary>
    <DataMember()> _
    <SoapIgnore()> _
    <XmlIgnore()> _
    <EdmRelationshipNavigationProperty("AccountDBModel", "FK_AccountPaymentMethods_Addresses", "AccountPaymentMethods")> _
    Public Property AccountPaymentMethods() As EntityCollection(Of AccountPaymentMethods)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AccountPaymentMethods)("AccountDBModel.FK_AccountPaymentMethods_Addresses", "AccountPaymentMethods")
        End Get
        Set(ByVal value As EntityCollection(Of AccountPaymentMethods))
            ' A Nothing value is ignored rather than clearing the link. A non-null collection
            ' becomes this end of the association in the relationship manager.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AccountPaymentMethods)("AccountDBModel.FK_AccountPaymentMethods_Addresses", "AccountPaymentMethods", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The role name Accounts is the same as in Accounts1. Only the association name separates the
    ''' two collections.
    ''' </summary>
    <XmlIgnore()> _
    <EdmRelationshipNavigationProperty("AccountDBModel", "FK_Accounts_Addresses", "Accounts")> _
    <DataMember()> _
    <SoapIgnore()> _
    Public Property Accounts() As EntityCollection(Of Accounts)
        Get
            ' This collection and Accounts1 use different associations. An account may appear in
            ' either, both or neither, and adding to one does not touch the other.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Accounts)("AccountDBModel.FK_Accounts_Addresses", "Accounts")
        End Get
        Set(ByVal value As EntityCollection(Of Accounts))
            ' Wires a supplied collection, such as a deserialized one, to FK_Accounts_Addresses.
            ' Nothing leaves the current collection in place.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Accounts)("AccountDBModel.FK_Accounts_Addresses", "Accounts", value)
            End If
        End Set
    End Property

    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("AccountDBModel", "FK_Accounts_Addresses1", "Accounts")> _
    <XmlIgnore()> _
    Public Property Accounts1() As EntityCollection(Of Accounts)
        Get
            ' The association name ends in 1 and must match the model exactly. Keep it distinct
            ' from FK_Accounts_Addresses.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Accounts)("AccountDBModel.FK_Accounts_Addresses1", "Accounts")
        End Get
        Set(ByVal value As EntityCollection(Of Accounts))
            ' Initializes against FK_Accounts_Addresses1. Each collection is bound to its own
            ' association, so a collection passed here must not be confused with the one for
            ' Accounts.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Accounts)("AccountDBModel.FK_Accounts_Addresses1", "Accounts", value)
            End If
        End Set
    End Property

End Class
