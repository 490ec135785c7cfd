' Defines two Entity Framework entity classes for the AccountDBModel model: Accounts and
' AccountPaymentMethods. Each scalar property keeps its value in a private field, and its setter
' wraps the assignment in ReportPropertyChanging and ReportPropertyChanged so an attached
' ObjectContext can record the change. Each navigation property stores nothing itself and passes
' every read and write to the entity's RelationshipManager, using an association name and a role
' name. The two classes are the two ends of FK_AccountPaymentMethods_Accounts, so a change made
' through one end shows up on the other. The Create factories fill only the non-nullable columns.
Option Explicit On
Option Strict Off


Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization



''' <summary>
''' Maps the class to the entity type "Accounts" in the "AccountDBModel" namespace, so both names
''' must match the conceptual model. IsReference:=true makes DataContractSerializer write each
''' object once and refer back to it later. That lets the Accounts and AccountPaymentMethods graph,
''' which points both ways, serialize without looping forever.
''' </summary>
<Serializable(),  _
 DataContract(IsReference:=true),  _
 EdmEntityTypeAttribute(NamespaceName:="AccountDBModel", Name:="Accounts")>  _
Public Class Accounts
    Inherits EntityObject
    
    ''' <summary>
    ''' Backing field for the entity key. EF compares this value to identify the row, so it stays
    ''' fixed once the entity is tracked.
    ''' </summary>
    Private _AccountId As Integer
    
    ''' <summary>
    ''' Required column; its setter rejects Nothing, so an Accounts built through CreateAccounts
    ''' always has a company name.
    ''' </summary>
    Private _CompanyName As String
    
    ''' <summary>
    ''' Nullable(Of Integer) keeps "no value" (Nothing) apart from 0. A database NULL reads back as
    ''' Nothing here, not as 0.
    ''' </summary>
    Private _GatewayGroupId As Global.System.Nullable(Of Integer)
    
    Private _GatewayCustomerId As Global.System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Optional text column; the setter passes True to SetValidValue, so Nothing is stored as-is.
    ''' </summary>
    Private _QBAccountId As String
    
    Private _UserName As String
    
    Private _Password As String
    
    ''' <summary>
    ''' Nothing means no login time has been recorded; a non-nullable Date could not tell that apart
    ''' from a real value.
    ''' </summary>
    Private _LastLogin As Global.System.Nullable(Of Date)
    
    ''' <summary>
    ''' Optional Guid; Nothing here is distinct from any Guid value, including an all-zero one.
    ''' </summary>
    Private _LoginToken As Global.System.Nullable(Of Global.System.Guid)
    
    ''' <summary>
    ''' Non-nullable Date field; if nothing assigns it, it holds Date.MinValue, not Nothing.
    ''' </summary>
    Private _CreatedDate As Date
    
    ''' <summary>
    ''' Non-nullable Guid field; like CreatedDate, it is filled by CreateAccounts or by EF when it
    ''' loads a row.
    ''' </summary>
    Private _CreatedBy As Global.System.Guid
    
    '''<summary>
    '''Create a new Accounts object.
    '''</summary>
    '''<param name="accountId">Initial value of AccountId.</param>
    '''<param name="companyName">Initial value of CompanyName.</param>
    '''<param name="createdDate">Initial value of CreatedDate.</param>
    '''<param name="createdBy">Initial value of CreatedBy.</param>
    Public Shared Function CreateAccounts(ByVal accountId As Integer, ByVal companyName As String, ByVal createdDate As Date, ByVal createdBy As Global.System.Guid) As Accounts
        ' Each assignment below goes through the property setter, not the field, so the same
        ' validation applies here as anywhere else. Passing Nothing as companyName makes the
        ' CompanyName setter throw a ConstraintException before the object is returned. Columns
        ' not listed (gateway ids, credentials, login data) are left at Nothing.
        Dim newAccount As Accounts = New Accounts
        newAccount.AccountId = accountId
        newAccount.CompanyName = companyName
        newAccount.CreatedDate = createdDate
        newAccount.CreatedBy = createdBy
        Return newAccount
    End Function
    
    ''' <summary>
    ''' EF builds entities through this parameterless constructor when it loads rows, and
    ''' CreateAccounts also uses it.
    ''' </summary>
    Public Sub New() 
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' EntityKeyProperty:=true marks this as the key member. The IsNullable:=false flag must agree
    ''' with the model's column definition.
    ''' </summary>
    <DataMember(),  _
     EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    Public Property AccountId() As Integer
        Get
            Return Me._AccountId
        End Get
        Set
            ' Calling this before the field changes lets EF capture the old value and raise
            ' PropertyChanging. Skipping it would leave an attached entity's change unrecorded, so
            ' SaveChanges would not write it. For this key property, EF refuses a change once the
            ' entity is attached in a non-Added state.
            Me.ReportPropertyChanging("AccountId")
            ' For value types SetValidValue returns the value unchanged; it exists so that every
            ' setter follows the same pattern.
            Me._AccountId = StructuralObject.SetValidValue(value)
            ' Runs after the assignment so listeners of PropertyChanged and the state manager see
            ' the new value. The string must spell the property name exactly, or EF cannot match
            ' it to the model member.
            Me.ReportPropertyChanged("AccountId")
        End Set
    End Property
    
    <DataMember(),  _
     EdmScalarPropertyAttribute(IsNullable:=false)>  _
    Public Property CompanyName() As String
        Get
            Return Me._CompanyName
        End Get
        Set
            Me.ReportPropertyChanging("CompanyName")
            ' The False argument forbids Nothing: SetValidValue throws a ConstraintException and
            ' the field keeps its old value. An empty string "" is not Nothing and is accepted.
            Me._CompanyName = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("CompanyName")
        End Set
    End Property
    
    <DataMember(),  _
     EdmScalarPropertyAttribute()>  _
    Public Property GatewayGroupId() As Global.System.Nullable(Of Integer)
        Get
            Return Me._GatewayGroupId
        End Get
        Set
            Me.ReportPropertyChanging("GatewayGroupId")
            ' A Nullable value passes through as-is, so assigning Nothing clears the stored id.
            Me._GatewayGroupId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("GatewayGroupId")
        End Set
    End Property
    
    <DataMember(),  _
     EdmScalarPropertyAttribute()>  _
    Public Property GatewayCustomerId() As Global.System.Nullable(Of Integer)
        Get
            Return Me._GatewayCustomerId
        End Get
        Set
            Me.ReportPropertyChanging("GatewayCustomerId")
            Me._GatewayCustomerId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("GatewayCustomerId")
        End Set
    End Property
    
    <DataMember(),  _
     EdmScalarPropertyAttribute()>  _
    Public Property QBAccountId() As String
        Get
            Return Me._QBAccountId
        End Get
        Set
            Me.ReportPropertyChanging("QBAccountId")
            ' True lets Nothing through, which the model stores as NULL.
            Me._QBAccountId = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("QBAccountId")
        End Set
    End Property
    
    <DataMember(),  _
     EdmScalarPropertyAttribute()>  _
    Public Property UserName() As String
        Get
            Return Me._UserName
        End Get
        Set
            Me.ReportPropertyChanging("UserName")
            Me._UserName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("UserName")
        End Set
    End Property
    
    <DataMember(),  _
     EdmScalarPropertyAttribute()>  _
    Public Property Password() As String
        Get
            Return Me._Password
        End Get
        Set
            Me.ReportPropertyChanging("Password")
            Me._Password = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Password")
        End Set
    End Property
    
    <DataMember(),  _
     EdmScalarPropertyAttribute()>  _
    Public Property LastLogin() As Global.System.Nullable(Of Date)
        Get
            Return Me._LastLogin
        End Get
        Set
            Me.ReportPropertyChanging("LastLogin")
            ' Nullable(Of Date) accepts Nothing, so clearing LastLogin records NULL rather than a
            ' default date.
            Me._LastLogin = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LastLogin")
        End Set
    End Property
    
    <DataMember(),  _
     EdmScalarPropertyAttribute()>  _
    Public Property LoginToken() As Global.System.Nullable(Of Global.System.Guid)
        Get
            Return Me._LoginToken
        End Get
        Set
            Me.ReportPropertyChanging("LoginToken")
            Me._LoginToken = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LoginToken")
        End Set
    End Property
    
    <DataMember(),  _
     EdmScalarPropertyAttribute(IsNullable:=false)>  _
    Public Property CreatedDate() As Date
        Get
            Return Me._CreatedDate
        End Get
        Set
            Me.ReportPropertyChanging("CreatedDate")
            ' Date is a value type, so this column can never be Nothing. An unset value reaches
            ' the database as Date.MinValue.
            Me._CreatedDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CreatedDate")
        End Set
    End Property
    
    <DataMember(),  _
     EdmScalarPropertyAttribute(IsNullable:=false)>  _
    Public Property CreatedBy() As Global.System.Guid
        Get
            Return Me._CreatedBy
        End Get
        Set
            Me.ReportPropertyChanging("CreatedBy")
            Me._CreatedBy = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CreatedBy")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore and SoapIgnore stop XmlSerializer and SOAP formatting from following this link
    ''' back into the object graph. DataMember keeps it for DataContractSerializer, which handles
    ''' the cycle through IsReference.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("AccountDBModel", "FK_AccountManagers_Accounts", "AccountManagers")>  _
    Public Property AccountManagers() As EntityCollection(Of AccountManagers)
        Get
            ' Returns the live EntityCollection that the RelationshipManager keeps for this
            ' association and role. Adding to or removing from it changes the relationship
            ' directly. The association string must equal the attribute's namespace plus
            ' relationship name, or the lookup fails.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AccountManagers)("AccountDBModel.FK_AccountManagers_Accounts", "AccountManagers")
        End Get
        Set
            ' Assigning Nothing is silently ignored. A non-null collection, such as one produced
            ' by deserialization, is handed to the RelationshipManager to become this entity's end
            ' of the association.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AccountManagers)("AccountDBModel.FK_AccountManagers_Accounts", "AccountManagers", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("AccountDBModel", "FK_AccountPaymentMethods_Accounts", "AccountPaymentMethods")>  _
    Public Property AccountPaymentMethods() As EntityCollection(Of AccountPaymentMethods)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AccountPaymentMethods)("AccountDBModel.FK_AccountPaymentMethods_Accounts", "AccountPaymentMethods")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AccountPaymentMethods)("AccountDBModel.FK_AccountPaymentMethods_Accounts", "AccountPaymentMethods", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("AccountDBModel", "FK_Accounts_Addresses", "Addresses")>  _
    Public Property Addresses() As Addresses
        Get
            ' Reads the single related Addresses through the FK_Accounts_Addresses association. It
            ' returns Nothing when no related Addresses entity is present on this end.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Addresses)("AccountDBModel.FK_Accounts_Addresses", "Addresses").Value
        End Get
        Set
            ' Setting a value relinks this account to that address; setting Nothing removes the
            ' relationship.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Addresses)("AccountDBModel.FK_Accounts_Addresses", "Addresses").Value = value
        End Set
    End Property
    
    ''' <summary>
    ''' Exposes the EntityReference itself, not its target, so callers can reach operations such as
    ''' Load and the reference's key. Browsable(false) hides it from property grids.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property AddressesReference() As EntityReference(Of Addresses)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Addresses)("AccountDBModel.FK_Accounts_Addresses", "Addresses")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                ' Like the collection setters, Nothing is ignored here; only a supplied reference
                ' object is attached.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Addresses)("AccountDBModel.FK_Accounts_Addresses", "Addresses", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' A second link to the Addresses type, through its own association FK_Accounts_Addresses1.
    ''' Both links use the role name "Addresses", so only the association name tells them apart.
    ''' Swapping the strings would read and write the other address.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("AccountDBModel", "FK_Accounts_Addresses1", "Addresses")>  _
    Public Property Addresses1() As Addresses
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Addresses)("AccountDBModel.FK_Accounts_Addresses1", "Addresses").Value
        End Get
        Set
            ' Writes only the FK_Accounts_Addresses1 link; the Addresses property above is not
            ' changed by this assignment.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Addresses)("AccountDBModel.FK_Accounts_Addresses1", "Addresses").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property Addresses1Reference() As EntityReference(Of Addresses)
        Get
            ' Returns the EntityReference for the second address association, separate from
            ' AddressesReference.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Addresses)("AccountDBModel.FK_Accounts_Addresses1", "Addresses")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Addresses)("AccountDBModel.FK_Accounts_Addresses1", "Addresses", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("AccountDBModel", "FK_Accounts_Contacts", "Contacts")>  _
    Public Property Contacts() As Contacts
        Get
            ' Single related Contacts through FK_Accounts_Contacts; Nothing when no related
            ' Contacts entity is present.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Contacts)("AccountDBModel.FK_Accounts_Contacts", "Contacts").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Contacts)("AccountDBModel.FK_Accounts_Contacts", "Contacts").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ContactsReference() As EntityReference(Of Contacts)
        Get
            ' Exposes the EntityReference for the contact link, so it can be loaded or inspected
            ' without reading Value.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Contacts)("AccountDBModel.FK_Accounts_Contacts", "Contacts")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Contacts)("AccountDBModel.FK_Accounts_Contacts", "Contacts", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("AccountDBModel", "FK_AccountServices_Accounts", "AccountServices")>  _
    Public Property AccountServices() As EntityCollection(Of AccountServices)
        Get
            ' Live collection of AccountServices linked through FK_AccountServices_Accounts.
            ' AccountPaymentMethods reaches the same entity type through a different association.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AccountServices)("AccountDBModel.FK_AccountServices_Accounts", "AccountServices")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AccountServices)("AccountDBModel.FK_AccountServices_Accounts", "AccountServices", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("AccountDBModel", "FK_Transactions_Accounts", "Transactions")>  _
    Public Property Transactions() As EntityCollection(Of Transactions)
        Get
            ' Live collection of Transactions linked to this account through
            ' FK_Transactions_Accounts.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Transactions)("AccountDBModel.FK_Transactions_Accounts", "Transactions")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Transactions)("AccountDBModel.FK_Transactions_Accounts", "Transactions", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("AccountDBModel", "FK_Invoices_Accounts", "Invoices")>  _
    Public Property Invoices() As EntityCollection(Of Invoices)
        Get
            ' Live collection of Invoices linked to this account through FK_Invoices_Accounts.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Invoices)("AccountDBModel.FK_Invoices_Accounts", "Invoices")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Invoices)("AccountDBModel.FK_Invoices_Accounts", "Invoices", value)
            End If
        End Set
    End Property
    
End Class

''' <summary>
''' Maps to the "AccountPaymentMethods" entity type. Each instance links back to one Accounts
''' through FK_AccountPaymentMethods_Accounts and to its own Addresses and Contacts through separate
''' associations. IsReference:=true lets the back link to Accounts serialize without repeating the
''' account.
''' </summary>
<Serializable(),  _
 DataContract(IsReference:=true),  _
 EdmEntityTypeAttribute(NamespaceName:="AccountDBModel", Name:="AccountPaymentMethods")>  _
Public Class AccountPaymentMethods
    Inherits EntityObject
    
    ''' <summary>
    ''' Entity key backing field; it follows the same rule as AccountId on Accounts and is fixed
    ''' once the entity is tracked.
    ''' </summary>
    Private _AccountPaymentMethodId As Integer
    
    ''' <summary>
    ''' Required Integer, so 0 is a real value here and absence cannot be expressed.
    ''' </summary>
    Private _GatewayPayerId As Integer
    
    ''' <summary>
    ''' Required flag; a new instance holds False until it is assigned, so the factory sets it
    ''' explicitly.
    ''' </summary>
    Private _isEnabled As Boolean
    
    ''' <summary>
    ''' Optional text; the setter accepts Nothing.
    ''' </summary>
    Private _PMLastFour As String
    
    ''' <summary>
    ''' Nothing means no expiry date is stored.
    ''' </summary>
    Private _ExpireDate As Global.System.Nullable(Of Date)
    
    ''' <summary>
    ''' Byte column, so only values 0 through 255 fit.
    ''' </summary>
    Private _PaymentMethodType As Byte
    
    Private _RoutingNumber As String
    
    Private _AccountType As String
    
    ''' <summary>
    ''' Non-nullable creation stamp, set by the factory.
    ''' </summary>
    Private _CreatedDate As Date
    
    Private _CreatedBy As Global.System.Guid
    
    Private _NameOnAccount As String
    
    ''' <summary>
    ''' UpdatedDate and UpdatedBy are nullable and are not set by the factory; they stay Nothing
    ''' until assigned.
    ''' </summary>
    Private _UpdatedDate As Global.System.Nullable(Of Date)
    
    Private _UpdatedBy As Global.System.Nullable(Of Global.System.Guid)
    
    '''<summary>
    '''Create a new AccountPaymentMethods object.
    '''</summary>
    '''<param name="accountPaymentMethodId">Initial value of AccountPaymentMethodId.</param>
    '''<param name="gatewayPayerId">Initial value of GatewayPayerId.</param>
    '''<param name="isEnabled">Initial value of isEnabled.</param>
    '''<param name="paymentMethodType">Initial value of PaymentMethodType.</param>
    '''<param name="createdDate">Initial value of CreatedDate.</param>
    '''<param name="createdBy">Initial value of CreatedBy.</param>
    Public Shared Function CreateAccountPaymentMethods(ByVal accountPaymentMethodId As Integer, ByVal gatewayPayerId As Integer, ByVal isEnabled As Boolean, ByVal paymentMethodType As Byte, ByVal createdDate As Date, ByVal createdBy As Global.System.Guid) As AccountPaymentMethods
        ' Sets every non-nullable scalar through its setter. Because Option Strict is Off, a
        ' caller can pass an Integer for paymentMethodType. A value such as 300 then throws an
        ' OverflowException during the conversion, before this method runs. All optional columns
        ' stay Nothing.
        Dim newPaymentMethod As AccountPaymentMethods = New AccountPaymentMethods
        newPaymentMethod.AccountPaymentMethodId = accountPaymentMethodId
        newPaymentMethod.GatewayPayerId = gatewayPayerId
        ' The property keeps its lower-case name isEnabled; the name has to match the model
        ' member.
        newPaymentMethod.isEnabled = isEnabled
        newPaymentMethod.PaymentMethodType = paymentMethodType
        newPaymentMethod.CreatedDate = createdDate
        newPaymentMethod.CreatedBy = createdBy
        Return newPaymentMethod
    End Function
    
    Public Sub New() 
        MyBase.New
    End Sub
    
    <DataMember(),  _
     EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    Public Property AccountPaymentMethodId() As Integer
        Get
            Return Me._AccountPaymentMethodId
        End Get
        Set
            ' As with Accounts.AccountId, EF rejects a change to this key once the entity is
            ' tracked and not newly added.
            Me.ReportPropertyChanging("AccountPaymentMethodId")
            Me._AccountPaymentMethodId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AccountPaymentMethodId")
        End Set
    End Property
    
    <DataMember(),  _
     EdmScalarPropertyAttribute(IsNullable:=false)>  _
    Public Property GatewayPayerId() As Integer
        Get
            Return Me._GatewayPayerId
        End Get
        Set
            Me.ReportPropertyChanging("GatewayPayerId")
            Me._GatewayPayerId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("GatewayPayerId")
        End Set
    End Property
    
    <DataMember(),  _
     EdmScalarPropertyAttribute(IsNullable:=false)>  _
    Public Property isEnabled() As Boolean
        Get
            Return Me._isEnabled
        End Get
        Set
            ' The name string must match the property exactly, including the lower-case "is", or
            ' change tracking cannot find the member.
            Me.ReportPropertyChanging("isEnabled")
            Me._isEnabled = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("isEnabled")
        End Set
    End Property
    
    <DataMember(),  _
     EdmScalarPropertyAttribute()>  _
    Public Property PMLastFour() As String
        Get
            Return Me._PMLastFour
        End Get
        Set
            Me.ReportPropertyChanging("PMLastFour")
            ' True allows Nothing; SetValidValue applies no length or format check, so any string
            ' is stored as given.
            Me._PMLastFour = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PMLastFour")
        End Set
    End Property
    
    <DataMember(),  _
     EdmScalarPropertyAttribute()>  _
    Public Property ExpireDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._ExpireDate
        End Get
        Set
            Me.ReportPropertyChanging("ExpireDate")
            Me._ExpireDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ExpireDate")
        End Set
    End Property
    
    <DataMember(),  _
     EdmScalarPropertyAttribute(IsNullable:=false)>  _
    Public Property PaymentMethodType() As Byte
        Get
            Return Me._PaymentMethodType
        End Get
        Set
            Me.ReportPropertyChanging("PaymentMethodType")
            ' SetValidValue returns the Byte unchanged; any range limit comes only from the Byte
            ' type itself.
            Me._PaymentMethodType = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PaymentMethodType")
        End Set
    End Property
    
    <DataMember(),  _
     EdmScalarPropertyAttribute()>  _
    Public Property RoutingNumber() As String
        Get
            Return Me._RoutingNumber
        End Get
        Set
            Me.ReportPropertyChanging("RoutingNumber")
            ' Accepts Nothing; the value is kept as text, so any leading zeros survive.
            Me._RoutingNumber = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RoutingNumber")
        End Set
    End Property
    
    <DataMember(),  _
     EdmScalarPropertyAttribute()>  _
    Public Property AccountType() As String
        Get
            Return Me._AccountType
        End Get
        Set
            Me.ReportPropertyChanging("AccountType")
            Me._AccountType = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AccountType")
        End Set
    End Property
    
    <DataMember(),  _
     EdmScalarPropertyAttribute(IsNullable:=false)>  _
    Public Property CreatedDate() As Date
        Get
            Return Me._CreatedDate
        End Get
        Set
            Me.ReportPropertyChanging("CreatedDate")
            Me._CreatedDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CreatedDate")
        End Set
    End Property
    
    <DataMember(),  _
     EdmScalarPropertyAttribute(IsNullable:=false)>  _
    Public Property CreatedBy() As Global.System.Guid
        Get
            Return Me._CreatedBy
        End Get
        Set
            Me.ReportPropertyChanging("CreatedBy")
            Me._CreatedBy = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CreatedBy")
        End Set
    End Property
    
    <DataMember(),  _
     EdmScalarPropertyAttribute()>  _
    Public Property NameOnAccount() As String
        Get
            Return Me._NameOnAccount
        End Get
        Set
            Me.ReportPropertyChanging("NameOnAccount")
            ' Optional text column; Nothing is stored as NULL.
            Me._NameOnAccount = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("NameOnAccount")
        End Set
    End Property
    
    <DataMember(),  _
     EdmScalarPropertyAttribute()>  _
    Public Property UpdatedDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._UpdatedDate
        End Get
        Set
            Me.ReportPropertyChanging("UpdatedDate")
            ' Nullable, so assigning Nothing clears the update stamp.
            Me._UpdatedDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdatedDate")
        End Set
    End Property
    
    <DataMember(),  _
     EdmScalarPropertyAttribute()>  _
    Public Property UpdatedBy() As Global.System.Nullable(Of Global.System.Guid)
        Get
            Return Me._UpdatedBy
        End Get
        Set
            Me.ReportPropertyChanging("UpdatedBy")
            ' Nullable Guid; Nothing means no updater is recorded.
            Me._UpdatedBy = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdatedBy")
        End Set
    End Property
    
    ''' <summary>
    ''' The single-account end of FK_AccountPaymentMethods_Accounts. Accounts.AccountPaymentMethods
    ''' is the collection end of the same association, so a change on either side is reflected on
    ''' the other.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("AccountDBModel", "FK_AccountPaymentMethods_Accounts", "Accounts")>  _
    Public Property Accounts() As Accounts
        Get
            ' Returns Nothing when no related Accounts entity is present on this end.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Accounts)("AccountDBModel.FK_AccountPaymentMethods_Accounts", "Accounts").Value
        End Get
        Set
            ' Assigning an account also puts this payment method into that account's
            ' AccountPaymentMethods collection, and takes it out of a previous account's
            ' collection. Assigning Nothing detaches it from the account.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Accounts)("AccountDBModel.FK_AccountPaymentMethods_Accounts", "Accounts").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property AccountsReference() As EntityReference(Of Accounts)
        Get
            ' Exposes the EntityReference to the owning account, for loading it or reading its key
            ' without touching Value.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Accounts)("AccountDBModel.FK_AccountPaymentMethods_Accounts", "Accounts")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Accounts)("AccountDBModel.FK_AccountPaymentMethods_Accounts", "Accounts", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This payment method's own address, through FK_AccountPaymentMethods_Addresses. It is a
    ''' separate association from both address links on Accounts, so changing it leaves the
    ''' account's addresses as they are.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("AccountDBModel", "FK_AccountPaymentMethods_Addresses", "Addresses")>  _
    Public Property Addresses() As Addresses
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Addresses)("AccountDBModel.FK_AccountPaymentMethods_Addresses", "Addresses").Value
        End Get
        Set
            ' Setting Nothing removes only this payment method's address link.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Addresses)("AccountDBModel.FK_AccountPaymentMethods_Addresses", "Addresses").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property AddressesReference() As EntityReference(Of Addresses)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Addresses)("AccountDBModel.FK_AccountPaymentMethods_Addresses", "Addresses")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Addresses)("AccountDBModel.FK_AccountPaymentMethods_Addresses", "Addresses", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This payment method's contact, through FK_AccountPaymentMethods_Contacts. It is independent
    ''' of Accounts.Contacts.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("AccountDBModel", "FK_AccountPaymentMethods_Contacts", "Contacts")>  _
    Public Property Contacts() As Contacts
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Contacts)("AccountDBModel.FK_AccountPaymentMethods_Contacts", "Contacts").Value
        End Get
        Set
            ' Assigning relinks only this payment method's contact; the account's contact is not
            ' touched.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Contacts)("AccountDBModel.FK_AccountPaymentMethods_Contacts", "Contacts").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ContactsReference() As EntityReference(Of Contacts)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Contacts)("AccountDBModel.FK_AccountPaymentMethods_Contacts", "Contacts")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Contacts)("AccountDBModel.FK_AccountPaymentMethods_Contacts", "Contacts", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Reaches AccountServices through FK_AccountServices_AccountPaymentMethods1. The "1" suffix is
    ''' part of the association name, and this link is separate from FK_AccountServices_Accounts.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("AccountDBModel", "FK_AccountServices_AccountPaymentMethods1", "AccountServices")>  _
    Public Property AccountServices() As EntityCollection(Of AccountServices)
        Get
            ' The association string keeps the "1" suffix; without it the lookup would not match
            ' the attribute above.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AccountServices)("AccountDBModel.FK_AccountServices_AccountPaymentMethods1", "AccountServices")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AccountServices)("AccountDBModel.FK_AccountServices_AccountPaymentMethods1", "AccountServices", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This association name, AccountPaymentMethodsLineItems, has no FK_ prefix; the strings below
    ''' must repeat it exactly as written here.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("AccountDBModel", "AccountPaymentMethodsLineItems", "LineItems")>  _
    Public Property LineItems() As EntityCollection(Of LineItems)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of LineItems)("AccountDBModel.AccountPaymentMethodsLineItems", "LineItems")
        End Get
        Set
            ' As with the other collection setters, Nothing is ignored; only a supplied collection
            ' is attached.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of LineItems)("AccountDBModel.AccountPaymentMethodsLineItems", "LineItems", value)
            End If
        End Set
    End Property
    
End Class
