' Maps the AccountDBModel schema onto Entity Framework's ObjectContext API, with AccountDBEntities
' as the unit of work and BillingCycle, Contacts, Service and ServicePricing as tracked entity
' classes. The assembly-level relationship attributes declare each association and its
' multiplicities. The navigation properties find those associations again by container-qualified
' name and role string, so both sets of strings must change together. Queries start from the
' context's lazily cached ObjectQuery properties, and new rows enter through the AddTo methods by
' entity set name. Every scalar setter validates through StructuralObject.SetValidValue between
' ReportPropertyChanging and ReportPropertyChanged, which is how the context learns of edits
' before SaveChanges writes them.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Assembly: EdmSchemaAttribute("9d9286e9-370f-44df-bc75-b345d5a79a26")> 
<Assembly: EdmRelationshipAttribute("AccountDBModel", "AccountPaymentMethodsLineItems", "AccountPaymentMethods", RelationshipMultiplicity.ZeroOrOne, GetType(AccountPaymentMethods), "LineItems", RelationshipMultiplicity.Many, GetType(LineItems))>
<Assembly: EdmRelationshipAttribute("AccountDBModel", "AccountServicesLineItems", "AccountServices", RelationshipMultiplicity.ZeroOrOne, GetType(AccountServices), "LineItems", RelationshipMultiplicity.Many, GetType(LineItems))>
<Assembly: EdmRelationshipAttribute("AccountDBModel", "FK_AccountManagers_Accounts", "Accounts", RelationshipMultiplicity.ZeroOrOne, GetType(Accounts), "AccountManagers", RelationshipMultiplicity.Many, GetType(AccountManagers))>
<Assembly: EdmRelationshipAttribute("AccountDBModel", "FK_AccountManagers_AdminUsers", "AdminUsers", RelationshipMultiplicity.ZeroOrOne, GetType(AdminUsers), "AccountManagers", RelationshipMultiplicity.Many, GetType(AccountManagers))>
<Assembly: EdmRelationshipAttribute("AccountDBModel", "FK_AccountPaymentMethods_Accounts", "Accounts", RelationshipMultiplicity.ZeroOrOne, GetType(Accounts), "AccountPaymentMethods", RelationshipMultiplicity.Many, GetType(AccountPaymentMethods))>
<Assembly: EdmRelationshipAttribute("AccountDBModel", "FK_AccountPaymentMethods_Addresses", "Addresses", RelationshipMultiplicity.ZeroOrOne, GetType(Addresses), "AccountPaymentMethods", RelationshipMultiplicity.Many, GetType(AccountPaymentMethods))>
<Assembly: EdmRelationshipAttribute("AccountDBModel", "FK_AccountPaymentMethods_Contacts", "Contacts", RelationshipMultiplicity.ZeroOrOne, GetType(Contacts), "AccountPaymentMethods", RelationshipMultiplicity.Many, GetType(AccountPaymentMethods))>
<Assembly: EdmRelationshipAttribute("AccountDBModel", "FK_AccountServices_AccountPaymentMethods1", "AccountPaymentMethods", RelationshipMultiplicity.ZeroOrOne, GetType(AccountPaymentMethods), "AccountServices", RelationshipMultiplicity.Many, GetType(AccountServices))>
<Assembly: EdmRelationshipAttribute("AccountDBModel", "FK_AccountServices_AccountServiceStatus", "AccountServiceStatus", RelationshipMultiplicity.ZeroOrOne, GetType(AccountServiceStatus), "AccountServices", RelationshipMultiplicity.Many, GetType(AccountServices))>
<Assembly: EdmRelationshipAttribute("AccountDBModel", "FK_AccountServices_Accounts", "Accounts", RelationshipMultiplicity.ZeroOrOne, GetType(Accounts), "AccountServices", RelationshipMultiplicity.Many, GetType(AccountServices))>
<Assembly: EdmRelationshipAttribute("AccountDBModel", "FK_AccountServices_Service", "Service", RelationshipMultiplicity.ZeroOrOne, GetType(Service), "AccountServices", RelationshipMultiplicity.Many, GetType(AccountServices))>
<Assembly: EdmRelationshipAttribute("AccountDBModel", "FK_Accounts_Addresses", "Addresses", RelationshipMultiplicity.ZeroOrOne, GetType(Addresses), "Accounts", RelationshipMultiplicity.Many, GetType(Accounts))>
<Assembly: EdmRelationshipAttribute("AccountDBModel", "FK_Accounts_Addresses1", "Addresses", RelationshipMultiplicity.ZeroOrOne, GetType(Addresses), "Accounts", RelationshipMultiplicity.Many, GetType(Accounts))>
<Assembly: EdmRelationshipAttribute("AccountDBModel", "FK_Accounts_Contacts", "Contacts", RelationshipMultiplicity.ZeroOrOne, GetType(Contacts), "Accounts", RelationshipMultiplicity.Many, GetType(Accounts))>
<Assembly: EdmRelationshipAttribute("AccountDBModel", "FK_AdminUsers_Contacts", "Contacts", RelationshipMultiplicity.ZeroOrOne, GetType(Contacts), "AdminUsers", RelationshipMultiplicity.Many, GetType(AdminUsers))>
<Assembly: EdmRelationshipAttribute("AccountDBModel", "FK_Invoices_Accounts", "Accounts", RelationshipMultiplicity.ZeroOrOne, GetType(Accounts), "Invoices", RelationshipMultiplicity.Many, GetType(Invoices))>
<Assembly: EdmRelationshipAttribute("AccountDBModel", "FK_LineItems_Invoices", "Invoices", RelationshipMultiplicity.ZeroOrOne, GetType(Invoices), "LineItems", RelationshipMultiplicity.Many, GetType(LineItems))>
<Assembly: EdmRelationshipAttribute("AccountDBModel", "FK_ServicePricing_Service", "Service", RelationshipMultiplicity.ZeroOrOne, GetType(Service), "ServicePricing", RelationshipMultiplicity.Many, GetType(ServicePricing))>
<Assembly: EdmRelationshipAttribute("AccountDBModel", "FK_Service_BillingCycle1", "BillingCycle", RelationshipMultiplicity.ZeroOrOne, GetType(BillingCycle), "Service", RelationshipMultiplicity.Many, GetType(Service))>
<Assembly: EdmRelationshipAttribute("AccountDBModel", "FK_Transactions_Accounts", "Accounts", RelationshipMultiplicity.ZeroOrOne, GetType(Accounts), "Transactions", RelationshipMultiplicity.Many, GetType(Transactions))>
<Assembly: EdmRelationshipAttribute("AccountDBModel", "FK_Transactions_Invoices", "Invoices", RelationshipMultiplicity.ZeroOrOne, GetType(Invoices), "Transactions", RelationshipMultiplicity.Many, GetType(Transactions))>
<Assembly: EdmRelationshipAttribute("AccountDBModel", "FK_Transactions_TransactionType", "TransactionType", RelationshipMultiplicity.ZeroOrOne, GetType(TransactionType), "Transactions", RelationshipMultiplicity.Many, GetType(Transactions))>

#Region "Contexts"

Public Partial Class AccountDBEntities
    Inherits ObjectContext
    #Region "Constructors"

    ''' <summary>
    ''' Initializes a new AccountDBEntities object using the connection string found in the 'AccountDBEntities' section of the application configuration file.
    ''' </summary>
    Public Sub New()
        ' "name=AccountDBEntities" makes Entity Framework look up the connection string of that
        ' name in the application configuration. The second argument sets the default entity
        ' container, and that is what lets bare set names such as "[Accounts]" and the AddTo
        ' strings resolve. A missing or malformed configuration entry makes this base constructor
        ' throw, so no context is returned.
        MyBase.New("name=AccountDBEntities", "AccountDBEntities")
        ' OnContextCreated is called last, after the base context is fully set up, so a
        ' partial-class body can already use the context. When no other part of the class gives it
        ' a body, the call does nothing.
        OnContextCreated
    End Sub

    ''' <summary>
    ''' Initialize a new AccountDBEntities object.
    ''' </summary>
    Public Sub New(connectionString As String)
        ' The connectionString is passed through untouched. It may be a complete entity connection
        ' string carrying metadata, provider and store connection details, or another "name="
        ' reference into configuration. The container name stays fixed, as in the other overloads.
        MyBase.New(connectionString, "AccountDBEntities")
        ' Each overload ends with the same hook, so setup placed in OnContextCreated runs
        ' whichever constructor a caller chooses.
        OnContextCreated
    End Sub

    ''' <summary>
    ''' Initialize a new AccountDBEntities object.
    ''' </summary>
    Public Sub New(connection As EntityConnection)
        ' Builds the context over a caller-supplied EntityConnection instead of reading
        ' configuration, so the caller decides which metadata and store connection the model uses.
        MyBase.New(connection, "AccountDBEntities")
        OnContextCreated
    End Sub

    #End Region

    #Region "Partial Methods"

    Partial Private Sub OnContextCreated()
    End Sub

    #End Region

    ''' <summary>
    ''' The ObjectQuery for the Accounts set is built once per context on the first read and
    ''' returned on every later read. It holds no rows itself, so each enumeration sends the query
    ''' to the database again. With the default merge option, entities that are already tracked keep
    ''' their in-memory values.
    ''' </summary>
    Public ReadOnly Property Accounts() As ObjectQuery(Of Accounts)
        Get
            ' On the first read the field is Nothing and the query is created. After that the test
            ' is false and the cached instance comes back, so reading Accounts twice yields the
            ' same object reference.
            If (Me._Accounts Is Nothing) Then
                ' "[Accounts]" is an Entity SQL reference to the entity set, bracketed as a quoted
                ' identifier and resolved in the default container named by the constructors. A
                ' name that does not match a set in the model makes the query fail.
                Me._Accounts = MyBase.CreateQuery(Of Accounts)("[Accounts]")
            End If
            Return Me._Accounts
        End Get
    End Property
    ''' <summary>
    ''' Cache for the Accounts query: Nothing until the property is first read, then kept for the
    ''' life of the context.
    ''' </summary>
    Private _Accounts As ObjectQuery(Of Accounts)

    ''' <summary>
    ''' Composing LINQ or builder methods such as Where on the returned query produces a new query
    ''' object and leaves this cached one unchanged, so one caller's filters never reach another
    ''' caller of AccountPaymentMethods.
    ''' </summary>
    Public ReadOnly Property AccountPaymentMethods() As ObjectQuery(Of AccountPaymentMethods)
        Get
            ' Same lazy pattern as Accounts: the first read pays for creating the query, and later
            ' reads reuse it.
            If (Me._AccountPaymentMethods Is Nothing) Then
                Me._AccountPaymentMethods = MyBase.CreateQuery(Of AccountPaymentMethods)("[AccountPaymentMethods]")
            End If
            Return Me._AccountPaymentMethods
        End Get
    End Property
    Private _AccountPaymentMethods As ObjectQuery(Of AccountPaymentMethods)

    ''' <summary>
    ''' Because the instance is shared, a setting placed on it directly, such as MergeOption,
    ''' applies to every later caller that reads AccountServices from the same context.
    ''' </summary>
    Public ReadOnly Property AccountServices() As ObjectQuery(Of AccountServices)
        Get
            If (Me._AccountServices Is Nothing) Then
                Me._AccountServices = MyBase.CreateQuery(Of AccountServices)("[AccountServices]")
            End If
            Return Me._AccountServices
        End Get
    End Property
    Private _AccountServices As ObjectQuery(Of AccountServices)

    ''' <summary>
    ''' This set name is singular, and the same string appears in AddToAccountServiceStatus, so the
    ''' query text and the add call must both keep matching the model's set name.
    ''' </summary>
    Public ReadOnly Property AccountServiceStatus() As ObjectQuery(Of AccountServiceStatus)
        Get
            If (Me._AccountServiceStatus Is Nothing) Then
                Me._AccountServiceStatus = MyBase.CreateQuery(Of AccountServiceStatus)("[AccountServiceStatus]")
            End If
            Return Me._AccountServiceStatus
        End Get
    End Property
    Private _AccountServiceStatus As ObjectQuery(Of AccountServiceStatus)

    ''' <summary>
    ''' Query root for Addresses. The assembly attributes declare two separate associations,
    ''' FK_Accounts_Addresses and FK_Accounts_Addresses1, that both point at this set from Accounts.
    ''' </summary>
    Public ReadOnly Property Addresses() As ObjectQuery(Of Addresses)
        Get
            If (Me._Addresses Is Nothing) Then
                Me._Addresses = MyBase.CreateQuery(Of Addresses)("[Addresses]")
            End If
            Return Me._Addresses
        End Get
    End Property
    Private _Addresses As ObjectQuery(Of Addresses)

    ''' <summary>
    ''' Query root for AdminUsers, whose rows link back to Contacts through FK_AdminUsers_Contacts,
    ''' the association navigated from Contacts.AdminUsers.
    ''' </summary>
    Public ReadOnly Property AdminUsers() As ObjectQuery(Of AdminUsers)
        Get
            If (Me._AdminUsers Is Nothing) Then
                Me._AdminUsers = MyBase.CreateQuery(Of AdminUsers)("[AdminUsers]")
            End If
            Return Me._AdminUsers
        End Get
    End Property
    Private _AdminUsers As ObjectQuery(Of AdminUsers)

    ''' <summary>
    ''' Query root for AccountManagers, which the relationship attributes place on the many end
    ''' toward both Accounts and AdminUsers.
    ''' </summary>
    Public ReadOnly Property AccountManagers() As ObjectQuery(Of AccountManagers)
        Get
            If (Me._AccountManagers Is Nothing) Then
                Me._AccountManagers = MyBase.CreateQuery(Of AccountManagers)("[AccountManagers]")
            End If
            Return Me._AccountManagers
        End Get
    End Property
    Private _AccountManagers As ObjectQuery(Of AccountManagers)

    ''' <summary>
    ''' Query root for BillingCycle rows. Each cycle can own many Service rows through
    ''' FK_Service_BillingCycle1.
    ''' </summary>
    Public ReadOnly Property BillingCycle() As ObjectQuery(Of BillingCycle)
        Get
            If (Me._BillingCycle Is Nothing) Then
                Me._BillingCycle = MyBase.CreateQuery(Of BillingCycle)("[BillingCycle]")
            End If
            Return Me._BillingCycle
        End Get
    End Property
    Private _BillingCycle As ObjectQuery(Of BillingCycle)

    ''' <summary>
    ''' Query root for Contacts. Rows come back as Contacts objects attached to this context, so
    ''' later edits through their setters are tracked.
    ''' </summary>
    Public ReadOnly Property Contacts() As ObjectQuery(Of Contacts)
        Get
            If (Me._Contacts Is Nothing) Then
                Me._Contacts = MyBase.CreateQuery(Of Contacts)("[Contacts]")
            End If
            Return Me._Contacts
        End Get
    End Property
    Private _Contacts As ObjectQuery(Of Contacts)

    ''' <summary>
    ''' Query root for Service rows. Nothing in these constructors turns on lazy loading, so a query
    ''' here can use Include("BillingCycle") or Include("ServicePricing") to bring related rows back
    ''' in the same round trip.
    ''' </summary>
    Public ReadOnly Property Service() As ObjectQuery(Of Service)
        Get
            If (Me._Service Is Nothing) Then
                Me._Service = MyBase.CreateQuery(Of Service)("[Service]")
            End If
            Return Me._Service
        End Get
    End Property
    Private _Service As ObjectQuery(Of Service)

    ''' <summary>
    ''' Query root for ServicePricing; by the association's multiplicity, each row points at one
    ''' Service at most.
    ''' </summary>
    Public ReadOnly Property ServicePricing() As ObjectQuery(Of ServicePricing)
        Get
            If (Me._ServicePricing Is Nothing) Then
                Me._ServicePricing = MyBase.CreateQuery(Of ServicePricing)("[ServicePricing]")
            End If
            Return Me._ServicePricing
        End Get
    End Property
    Private _ServicePricing As ObjectQuery(Of ServicePricing)

    ''' <summary>
    ''' Query root for Invoices, which the assembly attributes make the one end toward both
    ''' LineItems and Transactions.
    ''' </summary>
    Public ReadOnly Property Invoices() As ObjectQuery(Of Invoices)
        Get
            If (Me._Invoices Is Nothing) Then
                Me._Invoices = MyBase.CreateQuery(Of Invoices)("[Invoices]")
            End If
            Return Me._Invoices
        End Get
    End Property
    Private _Invoices As ObjectQuery(Of Invoices)

    ''' <summary>
    ''' Query root for LineItems. By the relationship attributes, a line item may reference an
    ''' invoice, an account service and a payment method, each optional.
    ''' </summary>
    Public ReadOnly Property LineItems() As ObjectQuery(Of LineItems)
        Get
            If (Me._LineItems Is Nothing) Then
                Me._LineItems = MyBase.CreateQuery(Of LineItems)("[LineItems]")
            End If
            Return Me._LineItems
        End Get
    End Property
    Private _LineItems As ObjectQuery(Of LineItems)

    ''' <summary>
    ''' Query root for TransactionType, the one end of FK_Transactions_TransactionType.
    ''' </summary>
    Public ReadOnly Property TransactionType() As ObjectQuery(Of TransactionType)
        Get
            If (Me._TransactionType Is Nothing) Then
                Me._TransactionType = MyBase.CreateQuery(Of TransactionType)("[TransactionType]")
            End If
            Return Me._TransactionType
        End Get
    End Property
    Private _TransactionType As ObjectQuery(Of TransactionType)

    ''' <summary>
    ''' Query root for Transactions. As with the other set properties, reading it touches no
    ''' database until the query is enumerated.
    ''' </summary>
    Public ReadOnly Property Transactions() As ObjectQuery(Of Transactions)
        Get
            If (Me._Transactions Is Nothing) Then
                Me._Transactions = MyBase.CreateQuery(Of Transactions)("[Transactions]")
            End If
            Return Me._Transactions
        End Get
    End Property
    ''' <summary>
    ''' Last of the fifteen per-set caches; each is independent and filled only by its own property.
    ''' </summary>
    Private _Transactions As ObjectQuery(Of Transactions)

    ''' <summary>
    ''' AddObject puts the entity into the Added state under the named set, and nothing reaches the
    ''' database until SaveChanges. Untracked entities reachable through its navigation properties
    ''' are added with it. Passing Nothing makes AddObject throw.
    ''' </summary>
    Public Sub AddToAccounts(accounts As Accounts)
        ' The string must equal the model's entity set name. A wrong name, or an entity already
        ' tracked by a different context, raises an exception instead of adding.
        MyBase.AddObject("Accounts", accounts)
    End Sub

    Public Sub AddToAccountPaymentMethods(accountPaymentMethods As AccountPaymentMethods)
        MyBase.AddObject("AccountPaymentMethods", accountPaymentMethods)
    End Sub

    Public Sub AddToAccountServices(accountServices As AccountServices)
        MyBase.AddObject("AccountServices", accountServices)
    End Sub

    Public Sub AddToAccountServiceStatus(accountServiceStatus As AccountServiceStatus)
        ' The set name is singular here, as in the AccountServiceStatus query property.
        MyBase.AddObject("AccountServiceStatus", accountServiceStatus)
    End Sub

    Public Sub AddToAddresses(addresses As Addresses)
        MyBase.AddObject("Addresses", addresses)
    End Sub

    Public Sub AddToAdminUsers(adminUsers As AdminUsers)
        MyBase.AddObject("AdminUsers", adminUsers)
    End Sub

    Public Sub AddToAccountManagers(accountManagers As AccountManagers)
        MyBase.AddObject("AccountManagers", accountManagers)
    End Sub

    ''' <summary>
    ''' The set and its entity type share the name BillingCycle, as every set and type pair in this
    ''' context does.
    ''' </summary>
    Public Sub AddToBillingCycle(billingCycle As BillingCycle)
        MyBase.AddObject("BillingCycle", billingCycle)
    End Sub

    Public Sub AddToContacts(contacts As Contacts)
        MyBase.AddObject("Contacts", contacts)
    End Sub

    Public Sub AddToService(service As Service)
        ' A Service built with CreateService can be passed straight here, because the factory has
        ' already filled every non-nullable scalar.
        MyBase.AddObject("Service", service)
    End Sub

    Public Sub AddToServicePricing(servicePricing As ServicePricing)
        ' If this ServicePricing's Service reference already points at a tracked Service, the link
        ' is recorded too, and SaveChanges writes the relationship along with the new row.
        MyBase.AddObject("ServicePricing", servicePricing)
    End Sub

    Public Sub AddToInvoices(invoices As Invoices)
        MyBase.AddObject("Invoices", invoices)
    End Sub

    Public Sub AddToLineItems(lineItems As LineItems)
        MyBase.AddObject("LineItems", lineItems)
    End Sub

    Public Sub AddToTransactionType(transactionType As TransactionType)
        MyBase.AddObject("TransactionType", transactionType)
    End Sub

    Public Sub AddToTransactions(transactions As Transactions)
        MyBase.AddObject("Transactions", transactions)
    End Sub

End Class

#End Region

#Region "Entities"

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<Serializable(),  _
 DataContractAttribute(IsReference:=true),  _
 EdmEntityTypeAttribute(NamespaceName:="AccountDBModel", Name:="BillingCycle")>  _
Public Class BillingCycle
    Inherits EntityObject
    
    #Region "Factory Method"
    
    ''' <summary>
    ''' Create a new BillingCycle object.
    ''' </summary>
    ''' <param name="billingCycleId">Initial value of BillingCycleId.</param>
    ''' <param name="name">Initial value of Name.</param>
    ''' <param name="displayText">Initial value of DisplayText.</param>
    ''' <param name="decription">Initial value of Decription.</param>
    Public Shared Function CreateBillingCycle(ByVal billingCycleId As Global.System.Int32, ByVal name As Global.System.String, ByVal displayText As Global.System.String, ByVal decription As Global.System.String) As BillingCycle
        ' Creates the entity detached from any context and sets only the non-nullable scalars.
        ' Each assignment runs through its setter, so CreateBillingCycle(1, "A", "A", Nothing)
        ' throws ConstraintException at the Decription assignment and returns nothing.
        Dim billingCycle As BillingCycle = New BillingCycle()
        ' Setting the key is allowed here because the new object is detached. The same assignment
        ' on a tracked, unchanged entity is refused by Entity Framework.
        billingCycle.BillingCycleId = billingCycleId
        billingCycle.Name = name
        billingCycle.DisplayText = displayText
        billingCycle.Decription = decription
        ' The returned object is not tracked; SaveChanges ignores it until it is passed to
        ' AddToBillingCycle or attached.
        Return billingCycle
    End Function
    
    #End Region

    #Region "Primitive Properties"
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property BillingCycleId() As Global.System.Int32
        Get
            Return Me._BillingCycleId
        End Get
        Set
            ' ReportPropertyChanging must run before the field changes so the state manager can
            ' capture the original value. For this key property, it is also the point where a
            ' change on a tracked entity is refused.
            Me.ReportPropertyChanging("BillingCycleId")
            ' For Int32, SetValidValue returns the value as given; there is no range check, so
            ' zero and negative keys are stored.
            Me._BillingCycleId = StructuralObject.SetValidValue(value)
            ' Run after the assignment, this marks the property modified and raises
            ' PropertyChanged for bound controls. Entity Framework expects it to follow a matching
            ' ReportPropertyChanging for the same name.
            Me.ReportPropertyChanged("BillingCycleId")
        End Set
    End Property
    ''' <summary>
    ''' Holds 0 until set, so an object made with New rather than CreateBillingCycle has key 0.
    ''' </summary>
    Private _BillingCycleId As Global.System.Int32
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Name() As Global.System.String
        Get
            Return Me._Name
        End Get
        Set
            Me.ReportPropertyChanging("Name")
            ' With isNullable false, SetValidValue throws ConstraintException for Nothing and
            ' returns any other string unchanged; no length limit is checked here.
            Me._Name = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As Global.System.String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DisplayText() As Global.System.String
        Get
            Return Me._DisplayText
        End Get
        Set
            Me.ReportPropertyChanging("DisplayText")
            ' If SetValidValue throws, the field keeps its old value and ReportPropertyChanged is
            ' never reached.
            Me._DisplayText = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("DisplayText")
        End Set
    End Property
    Private _DisplayText As Global.System.String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Decription() As Global.System.String
        Get
            Return Me._Decription
        End Get
        Set
            Me.ReportPropertyChanging("Decription")
            ' The names passed to both report calls must spell the property exactly as the model
            ' does, Decription included; a name the model does not know makes the call throw.
            Me._Decription = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Decription")
        End Set
    End Property
    Private _Decription As Global.System.String
    
    #End Region

    #Region "Navigation Properties"
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
     <System.Xml.Serialization.XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("AccountDBModel", "FK_Service_BillingCycle1", "Service")>  _
    Public Property Service() As EntityCollection(Of Service)
        Get
            ' Returns the same EntityCollection each time for the Service end of
            ' FK_Service_BillingCycle1. Adding a service, as in cycle.Service.Add(svc), also makes
            ' svc.BillingCycle return this cycle, because both sides read one relationship. For a
            ' cycle read from the database, the collection stays empty until Load is called or the
            ' query used Include("Service").
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Service)("AccountDBModel.FK_Service_BillingCycle1", "Service")
        End Get
        Set
            ' A Nothing assignment is ignored. Otherwise InitializeRelatedCollection adopts the
            ' given collection, which is how a deserialized graph is reconnected; it expects a
            ' newly created collection that is not yet attached.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Service)("AccountDBModel.FK_Service_BillingCycle1", "Service", value)
            End If
        End Set
    End Property
    
    #End Region

End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<Serializable(),  _
 DataContractAttribute(IsReference:=true),  _
 EdmEntityTypeAttribute(NamespaceName:="AccountDBModel", Name:="Contacts")>  _
Public Class Contacts
    Inherits EntityObject
    
    #Region "Factory Method"
    
    ''' <summary>
    ''' Create a new Contacts object.
    ''' </summary>
    ''' <param name="contactId">Initial value of ContactId.</param>
    ''' <param name="firstName">Initial value of FirstName.</param>
    ''' <param name="lastName">Initial value of LastName.</param>
    ''' <param name="primaryPhone">Initial value of PrimaryPhone.</param>
    ''' <param name="emailAddress">Initial value of EmailAddress.</param>
    ''' <param name="createdDate">Initial value of CreatedDate.</param>
    ''' <param name="createdBy">Initial value of CreatedBy.</param>
    Public Shared Function CreateContacts(ByVal contactId As Global.System.Int32, ByVal firstName As Global.System.String, ByVal lastName As Global.System.String, ByVal primaryPhone As Global.System.String, ByVal emailAddress As Global.System.String, ByVal createdDate As Global.System.DateTime, ByVal createdBy As Global.System.Guid) As Contacts
        ' Only the seven non-nullable scalars are parameters, so MiddleName, SecondaryPhone, Fax,
        ' WebSite and MobilePhone stay Nothing. A Nothing among the required strings throws
        ' partway through, after the earlier properties were set on an object the caller never
        ' receives.
        Dim contacts As Contacts = New Contacts()
        contacts.ContactId = contactId
        contacts.FirstName = firstName
        contacts.LastName = lastName
        contacts.PrimaryPhone = primaryPhone
        contacts.EmailAddress = emailAddress
        ' CreatedDate is stored as given: it is not defaulted to the current time, and its Kind is
        ' not checked.
        contacts.CreatedDate = createdDate
        ' CreatedBy is stored as passed; the setter makes no check on the Guid's value.
        contacts.CreatedBy = createdBy
        Return contacts
    End Function
    
    #End Region

    #Region "Primitive Properties"
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ContactId() As Global.System.Int32
        Get
            Return Me._ContactId
        End Get
        Set
            Me.ReportPropertyChanging("ContactId")
            ' The key follows the same rule as other keys: changeable while the object is detached
            ' or newly added, refused once it is tracked unchanged.
            Me._ContactId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ContactId")
        End Set
    End Property
    Private _ContactId As Global.System.Int32
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FirstName() As Global.System.String
        Get
            Return Me._FirstName
        End Get
        Set
            Me.ReportPropertyChanging("FirstName")
            ' FirstName is required: SetValidValue with isNullable false turns a Nothing into
            ' ConstraintException.
            Me._FirstName = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("FirstName")
        End Set
    End Property
    Private _FirstName As Global.System.String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property MiddleName() As Global.System.String
        Get
            Return Me._MiddleName
        End Get
        Set
            Me.ReportPropertyChanging("MiddleName")
            ' Passing true lets SetValidValue accept Nothing, so MiddleName can be cleared; any
            ' other string is kept unchanged.
            Me._MiddleName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MiddleName")
        End Set
    End Property
    Private _MiddleName As Global.System.String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property LastName() As Global.System.String
        Get
            Return Me._LastName
        End Get
        Set
            Me.ReportPropertyChanging("LastName")
            Me._LastName = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("LastName")
        End Set
    End Property
    Private _LastName As Global.System.String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PrimaryPhone() As Global.System.String
        Get
            Return Me._PrimaryPhone
        End Get
        Set
            Me.ReportPropertyChanging("PrimaryPhone")
            ' PrimaryPhone is required, while SecondaryPhone and MobilePhone are optional. No
            ' format check is made, so any string other than Nothing is kept.
            Me._PrimaryPhone = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("PrimaryPhone")
        End Set
    End Property
    Private _PrimaryPhone As Global.System.String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property SecondaryPhone() As Global.System.String
        Get
            Return Me._SecondaryPhone
        End Get
        Set
            Me.ReportPropertyChanging("SecondaryPhone")
            ' Optional like MiddleName; Nothing is stored as is.
            Me._SecondaryPhone = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SecondaryPhone")
        End Set
    End Property
    Private _SecondaryPhone As Global.System.String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property Fax() As Global.System.String
        Get
            Return Me._Fax
        End Get
        Set
            Me.ReportPropertyChanging("Fax")
            Me._Fax = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Fax")
        End Set
    End Property
    Private _Fax As Global.System.String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property EmailAddress() As Global.System.String
        Get
            Return Me._EmailAddress
        End Get
        Set
            Me.ReportPropertyChanging("EmailAddress")
            ' EmailAddress is checked only for Nothing; no address syntax is validated here.
            Me._EmailAddress = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("EmailAddress")
        End Set
    End Property
    Private _EmailAddress As Global.System.String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property WebSite() As Global.System.String
        Get
            Return Me._WebSite
        End Get
        Set
            Me.ReportPropertyChanging("WebSite")
            ' WebSite is optional, and no URL validation happens in the setter.
            Me._WebSite = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("WebSite")
        End Set
    End Property
    Private _WebSite As Global.System.String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property MobilePhone() As Global.System.String
        Get
            Return Me._MobilePhone
        End Get
        Set
            Me.ReportPropertyChanging("MobilePhone")
            Me._MobilePhone = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MobilePhone")
        End Set
    End Property
    Private _MobilePhone As Global.System.String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CreatedDate() As Global.System.DateTime
        Get
            Return Me._CreatedDate
        End Get
        Set
            Me.ReportPropertyChanging("CreatedDate")
            ' For a non-nullable DateTime, SetValidValue returns the value unchanged. A Contacts
            ' made with New and never given a date keeps the default DateTime value.
            Me._CreatedDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CreatedDate")
        End Set
    End Property
    Private _CreatedDate As Global.System.DateTime
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CreatedBy() As Global.System.Guid
        Get
            Return Me._CreatedBy
        End Get
        Set
            Me.ReportPropertyChanging("CreatedBy")
            ' The Guid passes through SetValidValue unchanged.
            Me._CreatedBy = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CreatedBy")
        End Set
    End Property
    Private _CreatedBy As Global.System.Guid
    
    #End Region

    #Region "Navigation Properties"
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
     <System.Xml.Serialization.XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("AccountDBModel", "FK_AccountPaymentMethods_Contacts", "AccountPaymentMethods")>  _
    Public Property AccountPaymentMethods() As EntityCollection(Of AccountPaymentMethods)
        Get
            ' Contacts is the one end of three associations, each looked up by its own qualified
            ' name, so the payment-method, account and admin-user lists are separate collections.
            ' This one lists the AccountPaymentMethods rows that reference the contact.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AccountPaymentMethods)("AccountDBModel.FK_AccountPaymentMethods_Contacts", "AccountPaymentMethods")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AccountPaymentMethods)("AccountDBModel.FK_AccountPaymentMethods_Contacts", "AccountPaymentMethods", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
     <System.Xml.Serialization.XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("AccountDBModel", "FK_Accounts_Contacts", "Accounts")>  _
    Public Property Accounts() As EntityCollection(Of Accounts)
        Get
            ' For a contact tracked as Unchanged or Modified, Accounts.Load() fills this from the
            ' database. Calling Load while the contact is Added or detached throws.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Accounts)("AccountDBModel.FK_Accounts_Contacts", "Accounts")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                ' Nothing is ignored, as in the other collection setters, so a serializer that
                ' omits the collection cannot wipe it.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Accounts)("AccountDBModel.FK_Accounts_Contacts", "Accounts", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
     <System.Xml.Serialization.XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("AccountDBModel", "FK_AdminUsers_Contacts", "AdminUsers")>  _
    Public Property AdminUsers() As EntityCollection(Of AdminUsers)
        Get
            ' The AdminUsers end of FK_AdminUsers_Contacts has multiplicity Many, so one contact
            ' may back several admin users.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AdminUsers)("AccountDBModel.FK_AdminUsers_Contacts", "AdminUsers")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AdminUsers)("AccountDBModel.FK_AdminUsers_Contacts", "AdminUsers", value)
            End If
        End Set
    End Property
    
    #End Region

End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<Serializable(),  _
 DataContractAttribute(IsReference:=true),  _
 EdmEntityTypeAttribute(NamespaceName:="AccountDBModel", Name:="Service")>  _
Public Class Service
    Inherits EntityObject
    
    #Region "Factory Method"
    
    ''' <summary>
    ''' Create a new Service object.
    ''' </summary>
    ''' <param name="serviceId">Initial value of ServiceId.</param>
    ''' <param name="sKU">Initial value of SKU.</param>
    ''' <param name="name">Initial value of Name.</param>
    ''' <param name="displayText">Initial value of DisplayText.</param>
    ''' <param name="description">Initial value of Description.</param>
    ''' <param name="isDisabled">Initial value of IsDisabled.</param>
    Public Shared Function CreateService(ByVal serviceId As Global.System.Int32, ByVal sKU As Global.System.String, ByVal name As Global.System.String, ByVal displayText As Global.System.String, ByVal description As Global.System.String, ByVal isDisabled As Global.System.Boolean) As Service
        ' The factory sets the six non-nullable scalars and links no BillingCycle. For example,
        ' CreateService(5, "S1", "N", "D", "Desc", False) gives IsDisabled False, with
        ' QBProductId, NonRecurring, Expiring and ServiceType all Nothing.
        Dim service As Service = New Service()
        service.ServiceId = serviceId
        service.SKU = sKU
        service.Name = name
        service.DisplayText = displayText
        service.Description = description
        ' IsDisabled is a required parameter, so the caller states it explicitly rather than
        ' relying on the Boolean default of False.
        service.IsDisabled = isDisabled
        Return service
    End Function
    
    #End Region

    #Region "Primitive Properties"
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ServiceId() As Global.System.Int32
        Get
            Return Me._ServiceId
        End Get
        Set
            Me.ReportPropertyChanging("ServiceId")
            ' Key property: free to set before tracking, refused by Entity Framework on a tracked,
            ' unchanged Service.
            Me._ServiceId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ServiceId")
        End Set
    End Property
    Private _ServiceId As Global.System.Int32
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property SKU() As Global.System.String
        Get
            Return Me._SKU
        End Get
        Set
            Me.ReportPropertyChanging("SKU")
            ' SKU must not be Nothing. The setter does not compare it with other rows, so
            ' duplicates are not detected here.
            Me._SKU = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("SKU")
        End Set
    End Property
    Private _SKU As Global.System.String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Name() As Global.System.String
        Get
            Return Me._Name
        End Get
        Set
            Me.ReportPropertyChanging("Name")
            Me._Name = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As Global.System.String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DisplayText() As Global.System.String
        Get
            Return Me._DisplayText
        End Get
        Set
            Me.ReportPropertyChanging("DisplayText")
            Me._DisplayText = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("DisplayText")
        End Set
    End Property
    Private _DisplayText As Global.System.String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Description() As Global.System.String
        Get
            Return Me._Description
        End Get
        Set
            Me.ReportPropertyChanging("Description")
            ' Description is required, unlike QBProductId below; Nothing throws
            ' ConstraintException.
            Me._Description = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Description")
        End Set
    End Property
    Private _Description As Global.System.String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property QBProductId() As Global.System.String
        Get
            Return Me._QBProductId
        End Get
        Set
            Me.ReportPropertyChanging("QBProductId")
            ' QBProductId is optional: isNullable true lets Nothing through.
            Me._QBProductId = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("QBProductId")
        End Set
    End Property
    Private _QBProductId As Global.System.String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property NonRecurring() As Global.System.Nullable(Of Global.System.Boolean)
        Get
            Return Me._NonRecurring
        End Get
        Set
            Me.ReportPropertyChanging("NonRecurring")
            ' NonRecurring is a Nullable(Of Boolean) with three states. Nothing is distinct from
            ' False, so readers should test HasValue or call GetValueOrDefault instead of treating
            ' it as a plain Boolean.
            Me._NonRecurring = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NonRecurring")
        End Set
    End Property
    Private _NonRecurring As Global.System.Nullable(Of Global.System.Boolean)
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property Expiring() As Global.System.Nullable(Of Global.System.Boolean)
        Get
            Return Me._Expiring
        End Get
        Set
            Me.ReportPropertyChanging("Expiring")
            ' Expiring has the same three states as NonRecurring, and the setter stores Nothing,
            ' True or False unchanged.
            Me._Expiring = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Expiring")
        End Set
    End Property
    Private _Expiring As Global.System.Nullable(Of Global.System.Boolean)
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property ServiceType() As Global.System.Nullable(Of Global.System.Int16)
        Get
            Return Me._ServiceType
        End Get
        Set
            Me.ReportPropertyChanging("ServiceType")
            ' SetValidValue passes any Int16 or Nothing straight through, with no range check on
            ' ServiceType.
            Me._ServiceType = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ServiceType")
        End Set
    End Property
    Private _ServiceType As Global.System.Nullable(Of Global.System.Int16)
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IsDisabled() As Global.System.Boolean
        Get
            Return Me._IsDisabled
        End Get
        Set
            Me.ReportPropertyChanging("IsDisabled")
            ' IsDisabled is a plain Boolean, so unlike NonRecurring and Expiring it always holds
            ' True or False.
            Me._IsDisabled = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("IsDisabled")
        End Set
    End Property
    ''' <summary>
    ''' Holds False for an object built with New until the setter or the factory assigns it.
    ''' </summary>
    Private _IsDisabled As Global.System.Boolean
    
    #End Region

    #Region "Navigation Properties"
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
     <System.Xml.Serialization.XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("AccountDBModel", "FK_AccountServices_Service", "AccountServices")>  _
    Public Property AccountServices() As EntityCollection(Of AccountServices)
        Get
            ' Lists the AccountServices rows that point at this service through
            ' FK_AccountServices_Service; the collection is filled only by Load or Include.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AccountServices)("AccountDBModel.FK_AccountServices_Service", "AccountServices")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AccountServices)("AccountDBModel.FK_AccountServices_Service", "AccountServices", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
     <System.Xml.Serialization.XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("AccountDBModel", "FK_Service_BillingCycle1", "BillingCycle")>  _
    Public Property BillingCycle() As BillingCycle
        Get
            ' Reads the EntityReference for the single BillingCycle end and returns its Value.
            ' Nothing means either no cycle is linked, which the ZeroOrOne multiplicity allows, or
            ' the linked cycle has not been loaded or included.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of BillingCycle)("AccountDBModel.FK_Service_BillingCycle1", "BillingCycle").Value
        End Get
        Set
            ' Assigning a cycle moves this service out of the old cycle's Service collection and
            ' into the new one. Assigning Nothing removes the link, so SaveChanges clears the
            ' relationship.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of BillingCycle)("AccountDBModel.FK_Service_BillingCycle1", "BillingCycle").Value = value
        End Set
    End Property
    
    '''<summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property BillingCycleReference() As EntityReference(Of BillingCycle)
        Get
            ' Returns the same reference object that BillingCycle reads through, giving access to
            ' Load, IsLoaded and EntityKey. Setting EntityKey links a cycle by its key without
            ' fetching it first.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of BillingCycle)("AccountDBModel.FK_Service_BillingCycle1", "BillingCycle")
        End Get
        Set
            ' Nothing is ignored. InitializeRelatedReference adopts a reference restored by
            ' deserialization, and Browsable(false) keeps the property out of designer property
            ' grids.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of BillingCycle)("AccountDBModel.FK_Service_BillingCycle1", "BillingCycle", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
     <System.Xml.Serialization.XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("AccountDBModel", "FK_ServicePricing_Service", "ServicePricing")>  _
    Public Property ServicePricing() As EntityCollection(Of ServicePricing)
        Get
            ' Pricing rows for this service. Adding one here sets that row's Service to this
            ' object, the same relationship ServicePricing.Service reads.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ServicePricing)("AccountDBModel.FK_ServicePricing_Service", "ServicePricing")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ServicePricing)("AccountDBModel.FK_ServicePricing_Service", "ServicePricing", value)
            End If
        End Set
    End Property
    
    #End Region

End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<Serializable(),  _
 DataContractAttribute(IsReference:=true),  _
 EdmEntityTypeAttribute(NamespaceName:="AccountDBModel", Name:="ServicePricing")>  _
Public Class ServicePricing
    Inherits EntityObject
    
    #Region "Factory Method"
    
    ''' <summary>
    ''' Create a new ServicePricing object.
    ''' </summary>
    ''' <param name="servicePricingId">Initial value of ServicePricingId.</param>
    ''' <param name="price">Initial value of Price.</param>
    ''' <param name="description">Initial value of Description.</param>
    ''' <param name="bSCDescription">Initial value of BSCDescription.</param>
    Public Shared Function CreateServicePricing(ByVal servicePricingId As Global.System.Int32, ByVal price As Global.System.Decimal, ByVal description As Global.System.String, ByVal bSCDescription As Global.System.String) As ServicePricing
        ' Sets the key, Price and both required strings, leaving [Operator], Count and the Service
        ' link unset. For example, CreateServicePricing(3, 9.5D, "D", "B") returns a detached
        ' object with Count Nothing.
        Dim servicePricing As ServicePricing = New ServicePricing()
        servicePricing.ServicePricingId = servicePricingId
        servicePricing.Price = price
        servicePricing.Description = description
        servicePricing.BSCDescription = bSCDescription
        Return servicePricing
    End Function
    
    #End Region

    #Region "Primitive Properties"
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ServicePricingId() As Global.System.Int32
        Get
            Return Me._ServicePricingId
        End Get
        Set
            Me.ReportPropertyChanging("ServicePricingId")
            Me._ServicePricingId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ServicePricingId")
        End Set
    End Property
    Private _ServicePricingId As Global.System.Int32
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Price() As Global.System.Decimal
        Get
            Return Me._Price
        End Get
        Set
            Me.ReportPropertyChanging("Price")
            ' Decimal passes through SetValidValue unchanged, so zero or negative prices are
            ' stored as given.
            Me._Price = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Price")
        End Set
    End Property
    Private _Price As Global.System.Decimal
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Description() As Global.System.String
        Get
            Return Me._Description
        End Get
        Set
            Me.ReportPropertyChanging("Description")
            Me._Description = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Description")
        End Set
    End Property
    Private _Description As Global.System.String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property BSCDescription() As Global.System.String
        Get
            Return Me._BSCDescription
        End Get
        Set
            Me.ReportPropertyChanging("BSCDescription")
            ' BSCDescription is required; Nothing throws ConstraintException and leaves the old
            ' value.
            Me._BSCDescription = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("BSCDescription")
        End Set
    End Property
    Private _BSCDescription As Global.System.String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property [Operator]() As Global.System.String
        Get
            Return Me._Operator
        End Get
        Set
            ' The property is bracketed because Operator is a Visual Basic keyword. The strings
            ' passed to the change reports carry no brackets and must match the model's property
            ' name.
            Me.ReportPropertyChanging("Operator")
            ' Optional string: isNullable true accepts Nothing.
            Me._Operator = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Operator")
        End Set
    End Property
    Private _Operator As Global.System.String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property Count() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._Count
        End Get
        Set
            Me.ReportPropertyChanging("Count")
            ' Count is a Nullable(Of Int32), so Nothing and 0 are different stored values.
            Me._Count = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Count")
        End Set
    End Property
    Private _Count As Global.System.Nullable(Of Global.System.Int32)
    
    #End Region

    #Region "Navigation Properties"
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
     <System.Xml.Serialization.XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("AccountDBModel", "FK_ServicePricing_Service", "Service")>  _
    Public Property Service() As Service
        Get
            ' Returns the single Service this pricing points at, or Nothing when none is linked or
            ' it has not been loaded.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Service)("AccountDBModel.FK_ServicePricing_Service", "Service").Value
        End Get
        Set
            ' Assigning svc here also puts this pricing into svc.ServicePricing, and removes it
            ' from the previous service's collection.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Service)("AccountDBModel.FK_ServicePricing_Service", "Service").Value = value
        End Set
    End Property
    
    '''<summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ServiceReference() As EntityReference(Of Service)
        Get
            ' Exposes the reference itself, so callers can check IsLoaded, call Load, or set
            ' EntityKey to link a Service by key.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Service)("AccountDBModel.FK_ServicePricing_Service", "Service")
        End Get
        Set
            ' Nothing is ignored; a non-Nothing reference is adopted as restored by
            ' deserialization.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Service)("AccountDBModel.FK_ServicePricing_Service", "Service", value)
            End If
        End Set
    End Property
    
    #End Region

End Class

#End Region
