' Maps one Invoices entity of the AccountDBModel model onto an Entity Framework EntityObject. Each
' scalar property keeps its value in a private field. Every assignment goes through the same steps
' in a fixed order: hook, notify, validate, notify, hook. This lets the change tracker and any
' partial hooks see the old and new values consistently. The navigation properties keep no fields.
' They ask the RelationshipManager for the related account, the line item collection and the
' transaction collection, each named by an association string. CreateInvoices fills only the
' non-nullable columns and leaves the optional ones at their defaults.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<EdmEntityTypeAttribute(NamespaceName:="AccountDBModel", Name:="Invoices")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Partial Public Class Invoices
    Inherits EntityObject
    
    '''<summary>
    '''Create a new Invoices object.
    '''</summary>
    '''<param name="invoiceId">Initial value of the InvoiceId property.</param>
    '''<param name="invoiceDate">Initial value of the InvoiceDate property.</param>
    '''<param name="invoiceAmount">Initial value of the InvoiceAmount property.</param>
    '''<param name="invoiceStatus">Initial value of the InvoiceStatus property.</param>
    '''<param name="createdDate">Initial value of the CreatedDate property.</param>
    '''<param name="createdBy">Initial value of the CreatedBy property.</param>
    Public Shared Function CreateInvoices(invoiceId As Integer, invoiceDate As Date, invoiceAmount As Decimal, invoiceStatus As Short, createdDate As Date, createdBy As System.Guid) As Invoices
        ' The object is built outside any context. The setters below still raise their
        ' notifications, but no change tracker records them until the entity is added to or
        ' attached to a context.
        Dim newInvoices As Invoices = New Invoices()
        ' Only the six columns marked IsNullable:=false are assigned here. For example,
        ' CreateInvoices(7, d, 125.50D, 1, d, g) yields InvoiceId 7 and InvoiceAmount 125.50.
        ' QBInvoiceNumber and Comments stay Nothing, and UpdatedDate, UpdatedBy and
        ' QBPaymentRecord have HasValue False.
        newInvoices.InvoiceId = invoiceId
        newInvoices.InvoiceDate = invoiceDate
        newInvoices.InvoiceAmount = invoiceAmount
        newInvoices.InvoiceStatus = invoiceStatus
        newInvoices.CreatedDate = createdDate
        newInvoices.CreatedBy = createdBy
        Return newInvoices
    End Function
    
    '''<summary>
    ''' There are no comments for Property InvoiceId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), DataMemberAttribute()>  _
    Public Property InvoiceId() As Integer
        Get
            ' Returns the backing field directly. Reading raises no notification.
            Return Me._InvoiceId
        End Get
        Set
            ' The Changing hook runs first, while _InvoiceId still holds the old value, so an
            ' implementation in another part of this partial class can compare old and new. If no
            ' part implements the hook, the call does nothing.
            Me.OnInvoiceIdChanging(value)
            ' This must come before the field write, because the change tracker captures the
            ' original value here. InvoiceId is the entity key, so when a context already tracks
            ' the entity as existing, the change is rejected at this point and the field keeps its
            ' old value.
            Me.ReportPropertyChanging("InvoiceId")
            ' For an Integer, SetValidValue returns the value unchanged. Zero and negative numbers
            ' are accepted, and no range check happens here.
            Me._InvoiceId = StructuralObject.SetValidValue(value)
            ' This is reported after the write, so the tracker can mark the property modified and
            ' PropertyChanged listeners read the new value.
            Me.ReportPropertyChanged("InvoiceId")
            Me.OnInvoiceIdChanged()
        End Set
    End Property
    ''' <summary>
    ''' Holds the key value. It is 0 until assigned, either by the factory or by the setter.
    ''' </summary>
    Private _InvoiceId As Integer
    Partial Private Sub OnInvoiceIdChanging(value As Integer)
    End Sub
    Partial Private Sub OnInvoiceIdChanged()
    End Sub
    
    '''<summary>
    ''' There are no comments for Property InvoiceDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=false), DataMemberAttribute()>  _
    Public Property InvoiceDate() As Date
        Get
            Return Me._InvoiceDate
        End Get
        Set
            Me.OnInvoiceDateChanging(value)
            Me.ReportPropertyChanging("InvoiceDate")
            ' Date is a value type, so Nothing can never arrive here. In Visual Basic, assigning
            ' Nothing to a Date gives Date.MinValue, and that value passes through unchecked.
            Me._InvoiceDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("InvoiceDate")
            Me.OnInvoiceDateChanged()
        End Set
    End Property
    Private _InvoiceDate As Date
    Partial Private Sub OnInvoiceDateChanging(value As Date)
    End Sub
    Partial Private Sub OnInvoiceDateChanged()
    End Sub
    
    '''<summary>
    ''' There are no comments for Property InvoiceAmount in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=false), DataMemberAttribute()>  _
    Public Property InvoiceAmount() As Decimal
        Get
            Return Me._InvoiceAmount
        End Get
        Set
            Me.OnInvoiceAmountChanging(value)
            Me.ReportPropertyChanging("InvoiceAmount")
            ' The Decimal is stored as given, scale included. For example, 125.50D stays 125.50,
            ' and this setter performs no rounding or sign check.
            Me._InvoiceAmount = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("InvoiceAmount")
            Me.OnInvoiceAmountChanged()
        End Set
    End Property
    Private _InvoiceAmount As Decimal
    Partial Private Sub OnInvoiceAmountChanging(value As Decimal)
    End Sub
    Partial Private Sub OnInvoiceAmountChanged()
    End Sub
    
    '''<summary>
    ''' There are no comments for Property InvoiceStatus in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=false), DataMemberAttribute()>  _
    Public Property InvoiceStatus() As Short
        Get
            Return Me._InvoiceStatus
        End Get
        Set
            Me.OnInvoiceStatusChanging(value)
            Me.ReportPropertyChanging("InvoiceStatus")
            ' The Short is stored unchanged. The setter places no limit on which status numbers
            ' are accepted.
            Me._InvoiceStatus = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("InvoiceStatus")
            Me.OnInvoiceStatusChanged()
        End Set
    End Property
    Private _InvoiceStatus As Short
    Partial Private Sub OnInvoiceStatusChanging(value As Short)
    End Sub
    Partial Private Sub OnInvoiceStatusChanged()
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
            ' The second argument True marks the string as nullable. Assigning Nothing stores
            ' Nothing instead of raising the ConstraintException that the False form throws.
            Me._QBInvoiceNumber = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("QBInvoiceNumber")
            Me.OnQBInvoiceNumberChanged()
        End Set
    End Property
    ''' <summary>
    ''' Stays Nothing when the entity comes from CreateInvoices, because the factory never assigns
    ''' it.
    ''' </summary>
    Private _QBInvoiceNumber As String
    Partial Private Sub OnQBInvoiceNumberChanging(value As String)
    End Sub
    Partial Private Sub OnQBInvoiceNumberChanged()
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
    ''' There are no comments for Property UpdatedDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), DataMemberAttribute()>  _
    Public Property UpdatedDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._UpdatedDate
        End Get
        Set
            Me.OnUpdatedDateChanging(value)
            Me.ReportPropertyChanging("UpdatedDate")
            ' The Nullable overload accepts both a value and an empty Nullable. Assigning Nothing
            ' leaves HasValue False, which is distinct from storing Date.MinValue.
            Me._UpdatedDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdatedDate")
            Me.OnUpdatedDateChanged()
        End Set
    End Property
    Private _UpdatedDate As Global.System.Nullable(Of Date)
    Partial Private Sub OnUpdatedDateChanging(value As Global.System.Nullable(Of Date))
    End Sub
    Partial Private Sub OnUpdatedDateChanged()
    End Sub
    
    '''<summary>
    ''' There are no comments for Property UpdatedBy in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), DataMemberAttribute()>  _
    Public Property UpdatedBy() As Global.System.Nullable(Of System.Guid)
        Get
            Return Me._UpdatedBy
        End Get
        Set
            Me.OnUpdatedByChanging(value)
            Me.ReportPropertyChanging("UpdatedBy")
            ' An empty Nullable here is different from Guid.Empty. Callers must check HasValue
            ' before reading Value.
            Me._UpdatedBy = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdatedBy")
            Me.OnUpdatedByChanged()
        End Set
    End Property
    Private _UpdatedBy As Global.System.Nullable(Of System.Guid)
    Partial Private Sub OnUpdatedByChanging(value As Global.System.Nullable(Of System.Guid))
    End Sub
    Partial Private Sub OnUpdatedByChanged()
    End Sub
    
    '''<summary>
    ''' There are no comments for Property QBPaymentRecord in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), DataMemberAttribute()>  _
    Public Property QBPaymentRecord() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._QBPaymentRecord
        End Get
        Set
            Me.OnQBPaymentRecordChanging(value)
            Me.ReportPropertyChanging("QBPaymentRecord")
            ' Holds three states: True, False and no value. Reading Value when HasValue is False
            ' throws InvalidOperationException, so code that branches on this flag has to handle
            ' the empty case.
            Me._QBPaymentRecord = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("QBPaymentRecord")
            Me.OnQBPaymentRecordChanged()
        End Set
    End Property
    Private _QBPaymentRecord As Global.System.Nullable(Of Boolean)
    Partial Private Sub OnQBPaymentRecordChanging(value As Global.System.Nullable(Of Boolean))
    End Sub
    Partial Private Sub OnQBPaymentRecordChanged()
    End Sub
    
    '''<summary>
    ''' There are no comments for Property Comments in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(), DataMemberAttribute()>  _
    Public Property Comments() As String
        Get
            Return Me._Comments
        End Get
        Set
            Me.OnCommentsChanging(value)
            Me.ReportPropertyChanging("Comments")
            ' True allows Nothing, so comments can be cleared. An empty string is also stored as
            ' given.
            Me._Comments = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Comments")
            Me.OnCommentsChanged()
        End Set
    End Property
    Private _Comments As String
    Partial Private Sub OnCommentsChanging(value As String)
    End Sub
    Partial Private Sub OnCommentsChanged()
    End Sub
    
    '''<summary>
    ''' There are no comments for Accounts in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("AccountDBModel", "FK_Invoices_Accounts", "Accounts")>  _
    Public Property Accounts() As Accounts
        Get
            ' Reads through the EntityReference instead of a field. Value is Nothing when no
            ' account is related or when the reference has not been loaded.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Accounts)("AccountDBModel.FK_Invoices_Accounts", "Accounts").Value
        End Get
        Set
            ' Assigning sets the reference's Value, which changes the FK_Invoices_Accounts
            ' relationship. Assigning Nothing removes the relationship.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Accounts)("AccountDBModel.FK_Invoices_Accounts", "Accounts").Value = value
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Accounts in the schema.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property AccountsReference() As EntityReference(Of Accounts)
        Get
            ' Returns the EntityReference itself, so callers can call Load or check IsLoaded and
            ' EntityKey without touching Value. The association and role strings must match the
            ' model exactly, or the lookup fails at run time.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Accounts)("AccountDBModel.FK_Invoices_Accounts", "Accounts")
        End Get
        Set
            ' Assigning Nothing is ignored and the current reference stays in place. A non-Nothing
            ' value is wired in through InitializeRelatedReference, not by copying its Value.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Accounts)("AccountDBModel.FK_Invoices_Accounts", "Accounts", value)
            End If
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for LineItems in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("AccountDBModel", "FK_LineItems_Invoices", "LineItems")>  _
    Public Property LineItems() As EntityCollection(Of LineItems)
        Get
            ' Returns the live collection for FK_LineItems_Invoices. Adding or removing items
            ' changes the relationship, and the collection is empty until it is loaded or
            ' populated.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of LineItems)("AccountDBModel.FK_LineItems_Invoices", "LineItems")
        End Get
        Set
            ' Nothing is ignored, so the collection can never be replaced by Nothing. A supplied
            ' collection is handed to InitializeRelatedCollection.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of LineItems)("AccountDBModel.FK_LineItems_Invoices", "LineItems", value)
            End If
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Transactions in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("AccountDBModel", "FK_Transactions_Invoices", "Transactions")>  _
    Public Property Transactions() As EntityCollection(Of Transactions)
        Get
            ' Uses FK_Transactions_Invoices, the same association as Transactions.Invoices, so the
            ' two are opposite ends of one relationship. The relationship manager reflects a
            ' change made through either side in the other.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Transactions)("AccountDBModel.FK_Transactions_Invoices", "Transactions")
        End Get
        Set
            ' As with the other navigation setters, assigning Nothing leaves the existing
            ' collection untouched.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Transactions)("AccountDBModel.FK_Transactions_Invoices", "Transactions", value)
            End If
        End Set
    End Property
End Class
