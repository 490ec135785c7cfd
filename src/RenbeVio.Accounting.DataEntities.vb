Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.EntityClient

Public Partial Class DACompanyEntities
    Inherits ObjectContext
    #Region "Constructors"

    ''' <summary>
    ''' Initializes a new DACompanyEntities object using the connection string found in the 'DACompanyEntities' section of the application configuration file.
    ''' </summary>
    Public Sub New()
        ' The "name=" prefix makes the base class read the DACompanyEntities connection string
        ' from the configuration file. The second argument is the default container, used to
        ' resolve unqualified set names such as "[CompanyInfo]".
        MyBase.New("name=DACompanyEntities", "DACompanyEntities")
        ' This runs after the base constructor, so a partial implementation sees a ready context.
        ' Without an implementation the call is removed.
        OnContextCreated
    End Sub

    ''' <summary>
    ''' Initialize a new DACompanyEntities object.
    ''' </summary>
    Public Sub New(connectionString As String)
        MyBase.New(connectionString, "DACompanyEntities")
        OnContextCreated
    End Sub

    ''' <summary>
    ''' Initialize a new DACompanyEntities object.
    ''' </summary>
    Public Sub New(connection As EntityConnection)
        MyBase.New(connection, "DACompanyEntities")
        OnContextCreated
    End Sub

    #End Region

    #Region "Partial Methods"

    Partial Private Sub OnContextCreated()
    End Sub

    #End Region

    ''' <summary>
    ''' There are no comments for CompanyInfo in the schema.
    ''' </summary>
    Public ReadOnly Property CompanyInfo() As ObjectQuery(Of CompanyInfo)
        Get
            ' The query is built once and cached, and every later read returns the same
            ' ObjectQuery. Each enumeration still runs against the database again.
            If (Me._CompanyInfo Is Nothing) Then
                Me._CompanyInfo = MyBase.CreateQuery(Of CompanyInfo)("[CompanyInfo]")
            End If
            Return Me._CompanyInfo
        End Get
    End Property
    Private _CompanyInfo As ObjectQuery(Of CompanyInfo)

    ''' <summary>
    ''' There are no comments for WorkOrd in the schema.
    ''' </summary>
    Public ReadOnly Property WorkOrd() As ObjectQuery(Of WorkOrd)
        Get
            If (Me._WorkOrd Is Nothing) Then
                Me._WorkOrd = MyBase.CreateQuery(Of WorkOrd)("[WorkOrd]")
            End If
            Return Me._WorkOrd
        End Get
    End Property
    Private _WorkOrd As ObjectQuery(Of WorkOrd)

    ''' <summary>
    ''' Deprecated Method for adding a new object to the CompanyInfo EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToCompanyInfo(companyInfo As CompanyInfo)
        ' The set name must match the container's entity set. The entity becomes Added and is
        ' inserted on SaveChanges; Nothing throws ArgumentNullException.
        MyBase.AddObject("CompanyInfo", companyInfo)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the WorkOrd EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToWorkOrd(workOrd As WorkOrd)
        MyBase.AddObject("WorkOrd", workOrd)
    End Sub

End Class
