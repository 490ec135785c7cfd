Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Lookup entity for service status values. Its AccountServices collection is the reverse side of
''' AccountServices.AccountServiceStatus over the same association.
''' </summary>
<Serializable()> _
<DataContract(IsReference:=True)> _
<EdmEntityType(NamespaceName:="AccountDBModel", Name:="AccountServiceStatus")> _
Public Class AccountServiceStatus
    Inherits EntityObject

    ''' <summary>
    ''' Backing fields. The two strings start as Nothing until they are set, because the constructor
    ''' does not go through the validating setters.
    ''' </summary>
    Private _AccountStatusId As Integer
    Private _DisplayText As String
    Private _Description As String

    <DebuggerNonUserCode()> _
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Both text values are required. Nothing for either throws ConstraintException in the setter
    ''' before anything is returned.
    ''' </summary>
    Public Shared Function CreateAccountServiceStatus(ByVal accountStatusId As Integer, ByVal displayText As String, ByVal description As String) As AccountServiceStatus
        ' The setters run in order, so a Nothing displayText throws before description is
        ' examined.
        Dim accountServiceStatus As New AccountServiceStatus()
        accountServiceStatus.AccountStatusId = accountStatusId
        accountServiceStatus.DisplayText = displayText
        accountServiceStatus.Description = description
        Return accountServiceStatus
    End Function

    ''' <summary>
    ''' Entity key. SetValidValue returns the Integer unchanged and makes no range check, so zero or
    ''' negative ids are accepted.
    ''' </summary>
    <DataMember()> _
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)> _
    Public Property AccountStatusId() As Integer
        Get
            Return _AccountStatusId
        End Get
        Set(ByVal value As Integer)
            ' Reported before the assignment so the change tracker can record the old value.
            ' Entity Framework rejects a key change on an entity that is already attached and not
            ' in the Added state.
            ReportPropertyChanging("AccountStatusId")
            _AccountStatusId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AccountStatusId")
        End Set
    End Property

    <DataMember()> _
    <EdmScalarProperty(IsNullable:=False)> _
    Public Property DisplayText() As String
        Get
            Return _DisplayText
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("DisplayText")
            ' The False argument marks the value non-nullable, so Nothing throws
            ' ConstraintException. The field keeps its old value, though ReportPropertyChanging
            ' has already run.
            _DisplayText = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("DisplayText")
        End Set
    End Property

    <EdmScalarProperty(IsNullable:=False)> _
    <DataMember()> _
    Public Property Description() As String
        Get
            Return _Description
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Description")
            _Description = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Description")
        End Set
    End Property

    ''' <summary>
    ''' Included in DataContract serialization, where IsReference:=True keeps the cycle back through
    ''' each service's status as a reference. Excluded from XML and SOAP serialization.
    ''' </summary>
    <DataMember()> _
    <EdmRelationshipNavigationProperty("AccountDBModel", "FK_AccountServices_AccountServiceStatus", "AccountServices")> _
    <SoapIgnore()> _
    <XmlIgnore()> _
    Public Property AccountServices() As EntityCollection(Of AccountServices)
        Get
            ' Holds only services already present in the context, not every service with this
            ' status.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AccountServices)("AccountDBModel.FK_AccountServices_AccountServiceStatus", "AccountServices")
        End Get
        Set(ByVal value As EntityCollection(Of AccountServices))
            ' Assigning Nothing is ignored, so this cannot clear the collection. A non-null value,
            ' such as one built during deserialization, is handed to the relationship manager as
            ' this end of the association.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AccountServices)("AccountDBModel.FK_AccountServices_AccountServiceStatus", "AccountServices", value)
            End If
        End Set
    End Property

End Class
