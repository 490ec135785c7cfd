' Maps one Transactions entity keyed by TransactionId. It carries a required description, date,
' payment method number and creation audit columns, along with several optional identifiers, flags
' and amounts. Each scalar property stores its value in a private field through the same hook,
' notify, validate, notify, hook sequence, so tracking and validation always run in that order.
' Three navigation properties, each paired with a Reference property, link a transaction to one
' Accounts, one TransactionType and one Invoices entity through the RelationshipManager.
' CreateTransactions fills only the required columns.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<EdmEntityTypeAttribute(NamespaceName:="AccountDBModel", Name:="Transactions")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Partial Public Class Transactions
    Inherits EntityObject
    
    '''<summary>
    '''Create a new Transactions object.
    '''</summary>
    '''<param name="transactionId">Initial value of the TransactionId property.</param>
    '''<param name="description">Initial value of the Description property.</param>
    '''<param name="date">Initial value of the Date property.</param>
    '''<param name="paymentMethodId">Initial value of the PaymentMethodId property.</param>
    '''<param name="createdDate">Initial value of the CreatedDate property.</param>
    '''<param name="createdBy">Initial value of the CreatedBy property.</param>
    Public Shared Function CreateTransactions(transactionId As Integer, description As String, [date] As Date, paymentMethodId As Integer, createdDate As Date, createdBy As System.Guid) As Transactions
        ' Builds a detached entity. The nullable members, IsSuccessful, GatewayTransactionId,
        ' TransactionAmount and AccountServiceId, start with HasValue False, and the optional
        ' strings start as Nothing.
        Dim newTransactions As Transactions = New Transactions()
        newTransactions.TransactionId = transactionId
        ' Description is required, so passing Nothing throws a ConstraintException here and no
        ' object is returned.
        newTransactions.Description = description
        ' Date is a Visual Basic keyword, so both the parameter and the property name need the
        ' brackets.
        newTransactions.Date = [date]
        ' PaymentMethodId is a plain Integer with no navigation property in this class. Nothing
        ' here checks that the number refers to an existing row.
        newTransactions.PaymentMethodId = paymentMethodId
        newTransactions.CreatedDate = createdDate
        newTransactions.CreatedBy = createdBy
        Return newTransactions
    End Function
    
    '''<summary>
    ''' There are no comments for Property TransactionId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), DataMemberAttribute()>  _
    Public Property TransactionId() As Integer
        Get
            Return Me._TransactionId
        End Get
        Set
            ' Runs while _TransactionId still holds the old key.
            Me.OnTransactionIdChanging(value)
            ' TransactionId is the key. A context tracking the entity as existing rejects the
            ' change here, so the write below never happens.
            Me.ReportPropertyChanging("TransactionId")
            Me._TransactionId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TransactionId")
            Me.OnTransactionIdChanged()
        End Set
    End Property
    Private _TransactionId As Integer
    Partial Private Sub OnTransactionIdChanging(value As Integer)
    End Sub
    Partial Private Sub OnTransactionIdChanged()
    End Sub
    
    '''<summary>
    ''' There are no comments for Property Description in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=false), DataMemberAttribute()>  _
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set
            Me.OnDescriptionChanging(value)
            Me.ReportPropertyChanging("Description")
            ' False makes the string required. For example, assigning Nothing throws a
            ' ConstraintException and leaves _Description unchanged, while "" is stored.
            Me._Description = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Description")
            Me.OnDescriptionChanged()
        End Set
    End Property
    Private _Description As String
    Partial Private Sub OnDescriptionChanging(value As String)
    End Sub
    Partial Private Sub OnDescriptionChanged()
    End Sub
    
    '''<summary>
    ''' There are no comments for Property QBProductId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), DataMemberAttribute()>  _
    Public Property QBProductId() As String
        Get
            Return Me._QBProductId
        End Get
        Set
            Me.OnQBProductIdChanging(value)
            Me.ReportPropertyChanging("QBProductId")
            ' True allows Nothing, so QBProductId can be cleared. QBAccountId and QBInvoiceNumber
            ' use the same nullable form.
            Me._QBProductId = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("QBProductId")
            Me.OnQBProductIdChanged()
        End Set
    End Property
    Private _QBProductId As String
    Partial Private Sub OnQBProductIdChanging(value As String)
    End Sub
    Partial Private Sub OnQBProductIdChanged()
    End Sub
    
    '''<summary>
    ''' There are no comments for Property QBAccountId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), DataMemberAttribute()>  _
    Public Property QBAccountId() As String
        Get
            Return Me._QBAccountId
        End Get
        Set
            Me.OnQBAccountIdChanging(value)
            Me.ReportPropertyChanging("QBAccountId")
            Me._QBAccountId = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("QBAccountId")
            Me.OnQBAccountIdChanged()
        End Set
    End Property
    Private _QBAccountId As String
    Partial Private Sub OnQBAccountIdChanging(value As String)
    End Sub
    Partial Private Sub OnQBAccountIdChanged()
    End Sub
    
    '''<summary>
    ''' There are no comments for Property QBInvoiceNumber in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), DataMemberAttribute()>  _
    Public Property QBInvoiceNumber() As String
        Get
            Return Me._QBInvoiceNumber
        End Get
        Set
            Me.OnQBInvoiceNumberChanging(value)
            Me.ReportPropertyChanging("QBInvoiceNumber")
            ' This string is kept separately from the Invoices navigation property, and nothing in
            ' this class keeps the two in step.
            Me._QBInvoiceNumber = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("QBInvoiceNumber")
            Me.OnQBInvoiceNumberChanged()
        End Set
    End Property
    Private _QBInvoiceNumber As String
    Partial Private Sub OnQBInvoiceNumberChanging(value As String)
    End Sub
    Partial Private Sub OnQBInvoiceNumberChanged()
    End Sub
    
    '''<summary>
    ''' There are no comments for Property Date in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=false), DataMemberAttribute()>  _
    Public Property [Date]() As Date
        Get
            ' The brackets escape the keyword. The stored field and the reported name are plain
            ' Date.
            Return Me._Date
        End Get
        Set
            Me.OnDateChanging(value)
            ' The string passed here must be the model's property name, "Date", not the escaped
            ' Visual Basic form. The tracker looks the property up by this exact text.
            Me.ReportPropertyChanging("Date")
            ' As with the other Date columns, Nothing assigned in Visual Basic arrives as
            ' Date.MinValue and is stored without complaint.
            Me._Date = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Date")
            Me.OnDateChanged()
        End Set
    End Property
    Private _Date As Date
    Partial Private Sub OnDateChanging(value As Date)
    End Sub
    Partial Private Sub OnDateChanged()
    End Sub
    
    '''<summary>
    ''' There are no comments for Property PaymentMethodId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=false), DataMemberAttribute()>  _
    Public Property PaymentMethodId() As Integer
        Get
            Return Me._PaymentMethodId
        End Get
        Set
            Me.OnPaymentMethodIdChanging(value)
            Me.ReportPropertyChanging("PaymentMethodId")
            ' The Integer passes through unchanged, with no range or existence check.
            Me._PaymentMethodId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PaymentMethodId")
            Me.OnPaymentMethodIdChanged()
        End Set
    End Property
    Private _PaymentMethodId As Integer
    Partial Private Sub OnPaymentMethodIdChanging(value As Integer)
    End Sub
    Partial Private Sub OnPaymentMethodIdChanged()
    End Sub
    
    '''<summary>
    ''' There are no comments for Property IsSuccessful in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), DataMemberAttribute()>  _
    Public Property IsSuccessful() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._IsSuccessful
        End Get
        Set
            Me.OnIsSuccessfulChanging(value)
            Me.ReportPropertyChanging("IsSuccessful")
            ' Holds three states: True, False and no value. A transaction from CreateTransactions
            ' has no value, and reading Value then throws InvalidOperationException.
            Me._IsSuccessful = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("IsSuccessful")
            Me.OnIsSuccessfulChanged()
        End Set
    End Property
    Private _IsSuccessful As Global.System.Nullable(Of Boolean)
    Partial Private Sub OnIsSuccessfulChanging(value As Global.System.Nullable(Of Boolean))
    End Sub
    Partial Private Sub OnIsSuccessfulChanged()
    End Sub
    
    '''<summary>
    ''' There are no comments for Property GatewayTransactionId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), DataMemberAttribute()>  _
    Public Property GatewayTransactionId() As Global.System.Nullable(Of Integer)
        Get
            Return Me._GatewayTransactionId
        End Get
        Set
            Me.OnGatewayTransactionIdChanging(value)
            Me.ReportPropertyChanging("GatewayTransactionId")
            ' An empty Nullable is distinct from 0. Callers must test HasValue before treating the
            ' identifier as present.
            Me._GatewayTransactionId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("GatewayTransactionId")
            Me.OnGatewayTransactionIdChanged()
        End Set
    End Property
    Private _GatewayTransactionId As Global.System.Nullable(Of Integer)
    Partial Private Sub OnGatewayTransactionIdChanging(value As Global.System.Nullable(Of Integer))
    End Sub
    Partial Private Sub OnGatewayTransactionIdChanged()
    End Sub
    
    '''<summary>
    ''' There are no comments for Property TransactionAmount in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), DataMemberAttribute()>  _
    Public Property TransactionAmount() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._TransactionAmount
        End Get
        Set
            Me.OnTransactionAmountChanging(value)
            Me.ReportPropertyChanging("TransactionAmount")
            ' No value and 0D are distinct. A transaction from CreateTransactions has
            ' TransactionAmount.HasValue False, while assigning 0D stores a real zero.
            Me._TransactionAmount = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TransactionAmount")
            Me.OnTransactionAmountChanged()
        End Set
    End Property
    Private _TransactionAmount As Global.System.Nullable(Of Decimal)
    Partial Private Sub OnTransactionAmountChanging(value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnTransactionAmountChanged()
    End Sub
    
    '''<summary>
    ''' There are no comments for Property CreatedDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=false), DataMemberAttribute()>  _
    Public Property CreatedDate() As Date
        Get
            Return Me._CreatedDate
        End Get
        Set
            Me.OnCreatedDateChanging(value)
            Me.ReportPropertyChanging("CreatedDate")
            ' Required and a value type, so it always holds a Date. The factory supplies it, and
            ' otherwise it defaults to Date.MinValue.
            Me._CreatedDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CreatedDate")
            Me.OnCreatedDateChanged()
        End Set
    End Property
    Private _CreatedDate As Date
    Partial Private Sub OnCreatedDateChanging(value As Date)
    End Sub
    Partial Private Sub OnCreatedDateChanged()
    End Sub
    
    '''<summary>
    ''' There are no comments for Property CreatedBy in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=false), DataMemberAttribute()>  _
    Public Property CreatedBy() As System.Guid
        Get
            Return Me._CreatedBy
        End Get
        Set
            Me.OnCreatedByChanging(value)
            Me.ReportPropertyChanging("CreatedBy")
            ' Guid.Empty is accepted like any other Guid, because no check rejects it.
            Me._CreatedBy = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CreatedBy")
            Me.OnCreatedByChanged()
        End Set
    End Property
    Private _CreatedBy As System.Guid
    Partial Private Sub OnCreatedByChanging(value As System.Guid)
    End Sub
    Partial Private Sub OnCreatedByChanged()
    End Sub
    
    '''<summary>
    ''' There are no comments for Property AccountServiceId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), DataMemberAttribute()>  _
    Public Property AccountServiceId() As Global.System.Nullable(Of Integer)
        Get
            Return Me._AccountServiceId
        End Get
        Set
            Me.OnAccountServiceIdChanging(value)
            Me.ReportPropertyChanging("AccountServiceId")
            ' Stored as given. An empty Nullable means no value rather than 0.
            Me._AccountServiceId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AccountServiceId")
            Me.OnAccountServiceIdChanged()
        End Set
    End Property
    Private _AccountServiceId As Global.System.Nullable(Of Integer)
    Partial Private Sub OnAccountServiceIdChanging(value As Global.System.Nullable(Of Integer))
    End Sub
    Partial Private Sub OnAccountServiceIdChanged()
    End Sub
    
    '''<summary>
    ''' There are no comments for Accounts in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("AccountDBModel", "FK_Transactions_Accounts", "Accounts")>  _
    Public Property Accounts() As Accounts
        Get
            ' Reads the related account through FK_Transactions_Accounts. The result is Nothing
            ' when no account is related or the reference has not been loaded.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Accounts)("AccountDBModel.FK_Transactions_Accounts", "Accounts").Value
        End Get
        Set
            ' Setting Value changes the relationship, and assigning Nothing removes it.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Accounts)("AccountDBModel.FK_Transactions_Accounts", "Accounts").Value = value
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Accounts in the schema.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property AccountsReference() As EntityReference(Of Accounts)
        Get
            ' Exposes the EntityReference so callers can Load it or read its EntityKey without
            ' going through Value.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Accounts)("AccountDBModel.FK_Transactions_Accounts", "Accounts")
        End Get
        Set
            ' Assigning Nothing is ignored and the current reference is kept.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Accounts)("AccountDBModel.FK_Transactions_Accounts", "Accounts", value)
            End If
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for TransactionType in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("AccountDBModel", "FK_Transactions_TransactionType", "TransactionType")>  _
    Public Property TransactionType() As TransactionType
        Get
            ' Reads the other end of the collection exposed by TransactionType.Transactions. The
            ' result is Nothing if no type is related or the reference is not loaded.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TransactionType)("AccountDBModel.FK_Transactions_TransactionType", "TransactionType").Value
        End Get
        Set
            ' Setting a type here adds this transaction to that type's Transactions collection,
            ' and to no other type's collection.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TransactionType)("AccountDBModel.FK_Transactions_TransactionType", "TransactionType").Value = value
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for TransactionType in the schema.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property TransactionTypeReference() As EntityReference(Of TransactionType)
        Get
            ' Returns the reference object itself, whose Value is what the TransactionType
            ' property reads and writes.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TransactionType)("AccountDBModel.FK_Transactions_TransactionType", "TransactionType")
        End Get
        Set
            ' Nothing is ignored. Any other reference is passed to InitializeRelatedReference.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of TransactionType)("AccountDBModel.FK_Transactions_TransactionType", "TransactionType", value)
            End If
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Invoices in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("AccountDBModel", "FK_Transactions_Invoices", "Invoices")>  _
    Public Property Invoices() As Invoices
        Get
            ' Uses FK_Transactions_Invoices, the same association as Invoices.Transactions. Value
            ' is Nothing when no invoice is related or the reference is not loaded.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Invoices)("AccountDBModel.FK_Transactions_Invoices", "Invoices").Value
        End Get
        Set
            ' Assigning an invoice places this transaction in that invoice's Transactions
            ' collection and takes it out of the collection of any invoice it was related to
            ' before. Assigning Nothing clears the relationship.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Invoices)("AccountDBModel.FK_Transactions_Invoices", "Invoices").Value = value
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Invoices in the schema.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property InvoicesReference() As EntityReference(Of Invoices)
        Get
            ' The association and role strings must match the model exactly, or the lookup fails
            ' at run time.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Invoices)("AccountDBModel.FK_Transactions_Invoices", "Invoices")
        End Get
        Set
            ' As with the other Reference setters, Nothing leaves the existing reference in place.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Invoices)("AccountDBModel.FK_Transactions_Invoices", "Invoices", value)
            End If
        End Set
    End Property
End Class
