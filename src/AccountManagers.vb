Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

<Serializable()> _
<DataContract(IsReference:=True)> _
<EdmEntityType(NamespaceName:="AccountDBModel", Name:="AccountManagers")> _
Public Partial Class AccountManagers
    Inherits EntityObject

    ''' <summary>
    ''' Backing field, read and written only through AccountManagerId so that each change is
    ''' reported to the tracker.
    ''' </summary>
    Private _AccountManagerId As Integer

    <DataMember()> _
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)> _
    Public Property AccountManagerId() As Integer
        Get
            Return _AccountManagerId
        End Get
        Set(ByVal value As Integer)
            ' Must come before the assignment so the tracker can capture the old value;
            ' ReportPropertyChanged then announces the new one.
            ReportPropertyChanging("AccountManagerId")
            _AccountManagerId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AccountManagerId")
        End Set
    End Property
End Class
