' Maps one row of the AccountServices entity set in the AccountDBModel model onto an Entity
' Framework entity object, so the framework can track it, serialize it and relate it to other
' entities. Each scalar setter reports the change before and after it stores the new value, and
' that is how change tracking learns about edits. Navigation properties keep no fields of their
' own. They ask the RelationshipManager for a reference or collection by relationship name and
' role, so those strings must match the model's association and end names exactly.
' CreateAccountServices fills the non-nullable scalars for a new row in one call.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' IsReference:=True makes the DataContract serializer keep object identity, so a graph in which
''' related entities point back to this one is written once per object instead of looping.
''' </summary>
<Serializable()> _
<DataContract(IsReference:=True)> _
<EdmEntityType(NamespaceName:="AccountDBModel", Name:="AccountServices")> _
Public Class AccountServices
    Inherits EntityObject

    ''' <summary>
    ''' These fields are read and written only through the properties below. Writing a field
    ''' directly would skip the change notifications, and the edit would not be noticed as a
    ''' modification. Nullable types mark the columns that allow null.
    ''' </summary>
    Private _AccountServiceId As Integer
    Private _Discount As Decimal?
    Private _DiscountDesription As String
    Private _BSCId As Integer
    Private _Notes As String
    Private _InitialBillDate As DateTime
    Private _LastSuccessfulBilling As DateTime?
    Private _CreatedDate As DateTime
    Private _CreatedBy As Guid
    Private _CompanyId As Integer?
    Private _DiscountExpireDate As DateTime?

    <DebuggerNonUserCode()> _
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Sets only the five non-nullable scalars. Discount, Notes, CompanyId and the other nullable
    ''' values stay Nothing, and no relationship is set. For example, CreateAccountServices(0, 3, d,
    ''' Now, g) gives an entity whose Discount is Nothing and whose Accounts is Nothing. Each
    ''' assignment goes through a property setter, so the usual change notifications run even though
    ''' the object is not attached yet.
    ''' </summary>
    Public Shared Function CreateAccountServices(ByVal accountServiceId As Integer, ByVal bSCId As Integer, ByVal initialBillDate As DateTime, ByVal createdDate As DateTime, ByVal createdBy As Guid) As AccountServices
        Dim accountServices As New AccountServices()
        accountServices.AccountServiceId = accountServiceId
        accountServices.BSCId = bSCId
        accountServices.InitialBillDate = initialBillDate
        accountServices.CreatedDate = createdDate
        accountServices.CreatedBy = createdBy
        Return accountServices
    End Function

    ''' <summary>
    ''' EntityKeyProperty marks AccountServiceId as the entity key. The framework uses it to
    ''' identify the row, and it rejects a change to it once the entity is attached and tracked.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMember()> _
    Public Property AccountServiceId() As Integer
        Get
            Return _AccountServiceId
        End Get
        Set(ByVal value As Integer)
            ' The changing/changed pair must surround the assignment. The first call lets tracking
            ' capture the original value before the field is overwritten, and the second marks the
            ' property modified. Moving the assignment outside the pair would record the wrong
            ' original value.
            ReportPropertyChanging("AccountServiceId")
            _AccountServiceId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AccountServiceId")
        End Set
    End Property

    <DataMember()> _
    <EdmScalarProperty()> _
    Public Property Discount() As Decimal?
        Get
            Return _Discount
        End Get
        Set(ByVal value As Decimal?)
            ReportPropertyChanging("Discount")
            _Discount = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Discount")
        End Set
    End Property

    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property DiscountDesription() As String
        Get
            Return _DiscountDesription
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("DiscountDesription")
            ' The True argument allows Nothing. With False, SetValidValue would throw a
            ' ConstraintException for a null string, so the flag must follow the column's
            ' nullability.
            _DiscountDesription = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("DiscountDesription")
        End Set
    End Property

    <DataMember()> _
    <EdmScalarProperty(IsNullable:=False)> _
    Public Property BSCId() As Integer
        Get
            Return _BSCId
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("BSCId")
            _BSCId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("BSCId")
        End Set
    End Property

    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property Notes() As String
        Get
            Return _Notes
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Notes")
            ' Notes follows the same rule as DiscountDesription: Nothing is accepted and stored as
            ' is.
            _Notes = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Notes")
        End Set
    End Property

    ''' <summary>
    ''' A DateTime cannot be Nothing, so an entity built without the factory keeps DateTime.MinValue
    ''' here until the property is set.
    ''' </summary>
    <DataMember()> _
    <EdmScalarProperty(IsNullable:=False)> _
    Public Property InitialBillDate() As DateTime
        Get
            Return _InitialBillDate
        End Get
        Set(ByVal value As DateTime)
            ReportPropertyChanging("InitialBillDate")
            _InitialBillDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("InitialBillDate")
        End Set
    End Property

    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property LastSuccessfulBilling() As DateTime?
        Get
            Return _LastSuccessfulBilling
        End Get
        Set(ByVal value As DateTime?)
            ReportPropertyChanging("LastSuccessfulBilling")
            ' For nullable value types, Nothing passes through SetValidValue unchanged and is
            ' saved as a null column.
            _LastSuccessfulBilling = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("LastSuccessfulBilling")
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
            _CreatedDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CreatedDate")
        End Set
    End Property

    <DataMember()> _
    <EdmScalarProperty(IsNullable:=False)> _
    Public Property CreatedBy() As Guid
        Get
            Return _CreatedBy
        End Get
        Set(ByVal value As Guid)
            ReportPropertyChanging("CreatedBy")
            _CreatedBy = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CreatedBy")
        End Set
    End Property

    <DataMember()> _
    <EdmScalarProperty()> _
    Public Property CompanyId() As Integer?
        Get
            Return _CompanyId
        End Get
        Set(ByVal value As Integer?)
            ReportPropertyChanging("CompanyId")
            _CompanyId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CompanyId")
        End Set
    End Property

    <DataMember()> _
    <EdmScalarProperty()> _
    Public Property DiscountExpireDate() As DateTime?
        Get
            Return _DiscountExpireDate
        End Get
        Set(ByVal value As DateTime?)
            ReportPropertyChanging("DiscountExpireDate")
            _DiscountExpireDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DiscountExpireDate")
        End Set
    End Property

    ''' <summary>
    ''' Returns the Value of the reference for this association. It is Nothing when no related
    ''' payment method is attached or loaded. Assigning an entity replaces the relationship, and
    ''' assigning Nothing removes it. XmlIgnore and SoapIgnore stop those serializers from walking
    ''' into the related graph, while DataMember keeps it for the DataContract serializer.
    ''' </summary>
    <XmlIgnore()> _
    <EdmRelationshipNavigationProperty("AccountDBModel", "FK_AccountServices_AccountPaymentMethods1", "AccountPaymentMethods")> _
    <DataMember()> _
    <SoapIgnore()> _
    Public Property AccountPaymentMethods() As AccountPaymentMethods
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AccountPaymentMethods)("AccountDBModel.FK_AccountServices_AccountPaymentMethods1", "AccountPaymentMethods").Value
        End Get
        Set(ByVal value As AccountPaymentMethods)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AccountPaymentMethods)("AccountDBModel.FK_AccountServices_AccountPaymentMethods1", "AccountPaymentMethods").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the EntityReference itself, so callers can reach its members such as Load or
    ''' EntityKey without touching Value. A Nothing assignment is ignored. A non-null reference is
    ''' handed to InitializeRelatedReference, which is how a deserialized reference is attached to
    ''' this entity. Browsable(False) hides it from designer property grids.
    ''' </summary>
    <Browsable(False)> _
    <DataMember()> _
    Public Property AccountPaymentMethodsReference() As EntityReference(Of AccountPaymentMethods)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AccountPaymentMethods)("AccountDBModel.FK_AccountServices_AccountPaymentMethods1", "AccountPaymentMethods")
        End Get
        Set(ByVal value As EntityReference(Of AccountPaymentMethods))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of AccountPaymentMethods)("AccountDBModel.FK_AccountServices_AccountPaymentMethods1", "AccountPaymentMethods", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Uses the same pattern as AccountPaymentMethods, but for the association with Accounts.
    ''' Getter and setter name the same relationship and role, so both sides see one shared
    ''' reference.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <EdmRelationshipNavigationProperty("AccountDBModel", "FK_AccountServices_Accounts", "Accounts")> _
    <DataMember()> _
    Public Property Accounts() As Accounts
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Accounts)("AccountDBModel.FK_AccountServices_Accounts", "Accounts").Value
        End Get
        Set(ByVal value As Accounts)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Accounts)("AccountDBModel.FK_AccountServices_Accounts", "Accounts").Value = value
        End Set
    End Property

    ''' <summary>
    ''' As with the payment method reference, Nothing is ignored here, so an existing reference
    ''' cannot be cleared through this setter.
    ''' </summary>
    <DataMember()> _
    <Browsable(False)> _
    Public Property AccountsReference() As EntityReference(Of Accounts)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Accounts)("AccountDBModel.FK_AccountServices_Accounts", "Accounts")
        End Get
        Set(ByVal value As EntityReference(Of Accounts))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Accounts)("AccountDBModel.FK_AccountServices_Accounts", "Accounts", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Navigates to the status entity through its own association. Setting Nothing leaves the
    ''' service with no status relationship.
    ''' </summary>
    <SoapIgnore()> _
    <DataMember()> _
    <XmlIgnore()> _
    <EdmRelationshipNavigationProperty("AccountDBModel", "FK_AccountServices_AccountServiceStatus", "AccountServiceStatus")> _
    Public Property AccountServiceStatus() As AccountServiceStatus
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AccountServiceStatus)("AccountDBModel.FK_AccountServices_AccountServiceStatus", "AccountServiceStatus").Value
        End Get
        Set(ByVal value As AccountServiceStatus)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AccountServiceStatus)("AccountDBModel.FK_AccountServices_AccountServiceStatus", "AccountServiceStatus").Value = value
        End Set
    End Property

    <Browsable(False)> _
    <DataMember()> _
    Public Property AccountServiceStatusReference() As EntityReference(Of AccountServiceStatus)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AccountServiceStatus)("AccountDBModel.FK_AccountServices_AccountServiceStatus", "AccountServiceStatus")
        End Get
        Set(ByVal value As EntityReference(Of AccountServiceStatus))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of AccountServiceStatus)("AccountDBModel.FK_AccountServices_AccountServiceStatus", "AccountServiceStatus", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Navigates to the related Service entity. The relationship name and the "Service" role must
    ''' match the model, or the RelationshipManager call fails at run time.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <EdmRelationshipNavigationProperty("AccountDBModel", "FK_AccountServices_Service", "Service")> _
    <DataMember()> _
    Public Property Service() As Service
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Service)("AccountDBModel.FK_AccountServices_Service", "Service").Value
        End Get
        Set(ByVal value As Service)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Service)("AccountDBModel.FK_AccountServices_Service", "Service").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Gives access to the EntityReference for the Service association. As with the other reference
    ''' setters, only a non-null value is passed to InitializeRelatedReference.
    ''' </summary>
    <Browsable(False)> _
    <DataMember()> _
    Public Property ServiceReference() As EntityReference(Of Service)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Service)("AccountDBModel.FK_AccountServices_Service", "Service")
        End Get
        Set(ByVal value As EntityReference(Of Service))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Service)("AccountDBModel.FK_AccountServices_Service", "Service", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unlike the properties above, this association has a collection end, so it returns an
    ''' EntityCollection rather than a single reference. GetRelatedCollection returns the existing
    ''' collection or creates an empty one, so callers get a collection even when nothing is loaded.
    ''' Items added to or removed from it change the relationship rather than the field values.
    ''' </summary>
    <EdmRelationshipNavigationProperty("AccountDBModel", "AccountServicesLineItems", "LineItems")> _
    <DataMember()> _
    <SoapIgnore()> _
    <XmlIgnore()> _
    Public Property LineItems() As EntityCollection(Of LineItems)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of LineItems)("AccountDBModel.AccountServicesLineItems", "LineItems")
        End Get
        Set(ByVal value As EntityCollection(Of LineItems))
            ' Nothing is ignored. A non-null collection, for example one produced by
            ' deserialization, is attached through InitializeRelatedCollection, not copied item by
            ' item.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of LineItems)("AccountDBModel.AccountServicesLineItems", "LineItems", value)
            End If
        End Set
    End Property

End Class
