' Maps the TransactionType entity: an integer key, two required strings, and the collection of
' Transactions entities that refer to it. Each scalar setter follows the same hook, notify,
' validate, notify, hook order as the other entities. The Transactions collection is the opposite
' end of the reference exposed by Transactions.TransactionType.
Option Strict On
Option Explicit On

Imports System
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<EdmEntityTypeAttribute(NamespaceName:="AccountDBModel", Name:="TransactionType")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Partial Public Class TransactionType
    Inherits EntityObject
    
    '''<summary>
    '''Create a new TransactionType object.
    '''</summary>
    '''<param name="transactionTypeId">Initial value of the TransactionTypeId property.</param>
    '''<param name="transactionType1">Initial value of the TransactionType1 property.</param>
    '''<param name="description">Initial value of the Description property.</param>
    Public Shared Function CreateTransactionType(transactionTypeId As Integer, transactionType1 As String, description As String) As TransactionType
        ' All three scalar properties are non-nullable, so the factory takes them all. Passing
        ' Nothing for either string throws from that setter before the object is returned.
        Dim newTransactionType As TransactionType = New TransactionType()
        newTransactionType.TransactionTypeId = transactionTypeId
        newTransactionType.TransactionType1 = transactionType1
        newTransactionType.Description = description
        Return newTransactionType
    End Function
    
    '''<summary>
    ''' There are no comments for Property TransactionTypeId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), DataMemberAttribute()>  _
    Public Property TransactionTypeId() As Integer
        Get
            Return Me._TransactionTypeId
        End Get
        Set
            ' The hook sees the incoming key while _TransactionTypeId still holds the previous
            ' one.
            Me.OnTransactionTypeIdChanging(value)
            ' TransactionTypeId is the key, so a context that already tracks the entity as
            ' existing rejects the change here, before the field is written.
            Me.ReportPropertyChanging("TransactionTypeId")
            Me._TransactionTypeId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TransactionTypeId")
            Me.OnTransactionTypeIdChanged()
        End Set
    End Property
    Private _TransactionTypeId As Integer
    Partial Private Sub OnTransactionTypeIdChanging(value As Integer)
    End Sub
    Partial Private Sub OnTransactionTypeIdChanged()
    End Sub
    
    '''<summary>
    ''' There are no comments for Property TransactionType1 in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=false), DataMemberAttribute()>  _
    Public Property TransactionType1() As String
        Get
            Return Me._TransactionType1
        End Get
        Set
            Me.OnTransactionType1Changing(value)
            Me.ReportPropertyChanging("TransactionType1")
            ' False marks the string as required. Nothing raises a ConstraintException and the
            ' field keeps its previous value, but by then the Changing hook and
            ' ReportPropertyChanging have already run.
            Me._TransactionType1 = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("TransactionType1")
            Me.OnTransactionType1Changed()
        End Set
    End Property
    Private _TransactionType1 As String
    Partial Private Sub OnTransactionType1Changing(value As String)
    End Sub
    Partial Private Sub OnTransactionType1Changed()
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
            ' Only Nothing is rejected. An empty string passes the check and is stored.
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
    ''' There are no comments for Transactions in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("AccountDBModel", "FK_Transactions_TransactionType", "Transactions")>  _
    Public Property Transactions() As EntityCollection(Of Transactions)
        Get
            ' Returns every Transactions entity related through FK_Transactions_TransactionType.
            ' Setting Transactions.TransactionType on one of them places it in this collection,
            ' and adding it here sets that reference.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Transactions)("AccountDBModel.FK_Transactions_TransactionType", "Transactions")
        End Get
        Set
            ' Assigning Nothing is ignored. Any other collection is passed to
            ' InitializeRelatedCollection.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Transactions)("AccountDBModel.FK_Transactions_TransactionType", "Transactions", value)
            End If
        End Set
    End Property
End Class
