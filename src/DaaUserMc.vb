' Holds one user's link to a machine control, with the contractor's identity, address and division
' fields, and two sets of credentials (connection and billing), as the DAAUserMC entity of the
' DAAssistantModel model. Every property setter runs the same sequence: an optional partial
' Changing hook, a change report to the EntityObject base, a check through
' StructuralObject.SetValidValue, a changed report, and an optional partial Changed hook. Each
' value lives only in its private backing field, so code that writes a field directly bypasses
' that sequence. The shared factory sets the eight members marked non-nullable in one call and
' leaves every optional member as Nothing.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

<Serializable(),[DataContract](IsReference:=True), [EdmEntityTypeAttribute](NamespaceName:="DAAssistantModel", Name:="DAAUserMC")> _
Partial Public Class DAAUserMC
    Inherits EntityObject
#Region "Factory Method"
    
    ''' <summary>
    ''' Create a new DAAUserMC object.
    ''' </summary>
    ''' <param name="userMC_ID">Initial value of the UserMC_ID property.</param>
    ''' <param name="bSMC_ID">Initial value of the BSMC_ID property.</param>
    ''' <param name="contractor_ID">Initial value of the Contractor_ID property.</param>
    ''' <param name="conUserName">Initial value of the ConUserName property.</param>
    ''' <param name="conPassword">Initial value of the ConPassword property.</param>
    ''' <param name="mCConnected">Initial value of the MCConnected property.</param>
    ''' <param name="mCEnabled">Initial value of the MCEnabled property.</param>
    ''' <param name="user_ID">Initial value of the User_ID property.</param>
    Public Shared Function CreateDAAUserMC(ByVal userMC_ID As Integer, ByVal bSMC_ID As Integer, ByVal contractor_ID As String, ByVal conUserName As String, ByVal conPassword As String, ByVal mCConnected As Boolean, ByVal mCEnabled As Boolean, ByVal user_ID As Integer) As DAAUserMC
        ' An object created with New starts detached, so the setters below raise their
        ' notifications but no context records them; tracking begins only when the object is added
        ' to or attached to a context.
        Dim daauserMC As New DAAUserMC
        ' Each value goes through its property setter rather than its backing field, so the
        ' factory applies the same checks as any later edit.
        daauserMC.UserMC_ID = userMC_ID
        daauserMC.BSMC_ID = bSMC_ID
        ' Passing Nothing for contractor_ID, conUserName or conPassword makes that setter throw,
        ' so the factory fails instead of returning a partly filled object; an empty string is
        ' accepted.
        daauserMC.Contractor_ID = contractor_ID
        daauserMC.ConUserName = conUserName
        daauserMC.ConPassword = conPassword
        ' The optional members, such as MCCallBackUrl, MCLastConnected, Company_ID and DoNotBill,
        ' are not parameters and stay Nothing until a caller sets them afterwards.
        daauserMC.MCConnected = mCConnected
        daauserMC.MCEnabled = mCEnabled
        daauserMC.User_ID = user_ID
        ' For example, CreateDAAUserMC(0, 7, "C-1", "user", "pw", False, True, 0) returns an
        ' object with those eight values and every other member Nothing; here the User_ID of zero
        ' stands for no linked user.
        Return daauserMC
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' Marked as the entity key, so Entity Framework identifies the entity by this value;
    ''' DataMember puts it in data-contract serialization like every other property.
    ''' </summary>
    <[DataMember]()> _
    <[EdmScalarPropertyAttribute](EntityKeyProperty:=True, IsNullable:=False)> _
    Public Property UserMC_ID() As Integer
        Get
            ' Getters return the backing field with no notification, so reading a property never
            ' affects change tracking.
            Return _UserMC_ID
        End Get
        Set(ByVal value As Integer)
            ' The Changing hook runs before anything is reported, so an implementation in another
            ' part of this partial class sees the proposed value while the field still holds the
            ' old one; if no part implements it, the call does nothing.
            OnUserMC_IDChanging(value)
            ' Reporting before the assignment lets a tracking context capture the original value;
            ' for a key member of an entity that is already tracked with a key, Entity Framework
            ' rejects the change at this point, before the field is touched.
            ReportPropertyChanging("UserMC_ID")
            ' For a value type, SetValidValue has nothing to reject and returns the value
            ' unchanged, so zero and negative numbers pass.
            _UserMC_ID = StructuralObject.SetValidValue(value)
            ' This must follow the assignment so that change handlers which read the property see
            ' the new value rather than the old one.
            ReportPropertyChanged("UserMC_ID")
            OnUserMC_IDChanged()
        End Set
    End Property
    ''' <summary>
    ''' Holds zero on an object built with New until the factory or a caller assigns it.
    ''' </summary>
    Private _UserMC_ID As Integer
    Partial Private Sub OnUserMC_IDChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnUserMC_IDChanged()
    End Sub

    ''' <summary>
    ''' A required integer with no nullable form; unlike UserMC_ID it is not part of the key, so on
    ''' a tracked entity a change only marks the entity modified.
    ''' </summary>
    <[DataMember]()> _
    <[EdmScalarPropertyAttribute](IsNullable:=False)> _
    Public Property BSMC_ID() As Integer
        Get
            Return _BSMC_ID
        End Get
        Set(ByVal value As Integer)
            OnBSMC_IDChanging(value)
            ReportPropertyChanging("BSMC_ID")
            _BSMC_ID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("BSMC_ID")
            OnBSMC_IDChanged()
        End Set
    End Property
    Private _BSMC_ID As Integer
    Partial Private Sub OnBSMC_IDChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnBSMC_IDChanged()
    End Sub

    ''' <summary>
    ''' Unique ID provided by Contractor for the Contractor
    ''' </summary>
    ''' <value>A <see cref="String">String</see> object.</value>
    <[DataMember]()> _
    <[EdmScalarPropertyAttribute](IsNullable:=False)> _
    Public Property Contractor_ID() As String
        Get
            Return _Contractor_ID
        End Get
        Set(ByVal value As String)
            OnContractor_IDChanging(value)
            ReportPropertyChanging("Contractor_ID")
            ' The False argument marks the value as non-nullable: Nothing makes SetValidValue
            ' throw a ConstraintException, so the assignment never happens and the field keeps its
            ' previous value.
            _Contractor_ID = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Contractor_ID")
            OnContractor_IDChanged()
        End Set
    End Property
    ''' <summary>
    ''' Starts as Nothing on an object built with New rather than through the factory; the non-null
    ''' rule is enforced only when the setter runs, so reading this property can still return
    ''' Nothing.
    ''' </summary>
    Private _Contractor_ID As String
    Partial Private Sub OnContractor_IDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnContractor_IDChanged()
    End Sub

    ''' <summary>
    ''' username given to a customer for access via web interface
    ''' </summary>
    ''' <value>A <see cref="String">String</see> object.</value>
    <[DataMember]()> _
    <[EdmScalarPropertyAttribute](IsNullable:=False)> _
    Public Property ConUserName() As String
        Get
            Return _ConUserName
        End Get
        Set(ByVal value As String)
            OnConUserNameChanging(value)
            ReportPropertyChanging("ConUserName")
            ' Has the same non-null rule as Contractor_ID; because DataMember deserialization also
            ' assigns through this setter, a payload carrying an explicit null for this member
            ' fails here.
            _ConUserName = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("ConUserName")
            OnConUserNameChanged()
        End Set
    End Property
    Private _ConUserName As String
    Partial Private Sub OnConUserNameChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnConUserNameChanged()
    End Sub

    ''' <summary>
    ''' password given to a customer for access via web
    ''' </summary>
    ''' <value>A <see cref="String">String</see> object.</value>
    <[DataMember]()> _
    <[EdmScalarPropertyAttribute](IsNullable:=False)> _
    Public Property ConPassword() As String
        Get
            Return _ConPassword
        End Get
        Set(ByVal value As String)
            OnConPasswordChanging(value)
            ReportPropertyChanging("ConPassword")
            ' The setter stores and serializes the string exactly as given; beyond the non-null
            ' check it makes no change to the value.
            _ConPassword = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("ConPassword")
            OnConPasswordChanged()
        End Set
    End Property
    Private _ConPassword As String
    Partial Private Sub OnConPasswordChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnConPasswordChanged()
    End Sub

    ''' <summary>
    ''' whether we are connected to the listed machine control
    ''' </summary>
    ''' <value>A <see cref="Boolean">Boolean</see> value.</value>
    <[DataMember]()> _
    <[EdmScalarPropertyAttribute](IsNullable:=False)> _
    Public Property MCConnected() As Boolean
        Get
            Return _MCConnected
        End Get
        Set(ByVal value As Boolean)
            OnMCConnectedChanging(value)
            ReportPropertyChanging("MCConnected")
            ' Boolean has no null state, so the IsNullable flag adds nothing at runtime; a new
            ' object holds False until it is set.
            _MCConnected = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("MCConnected")
            OnMCConnectedChanged()
        End Set
    End Property
    Private _MCConnected As Boolean
    Partial Private Sub OnMCConnectedChanging(ByVal value As Boolean)
    End Sub
    Partial Private Sub OnMCConnectedChanged()
    End Sub

    ''' <summary>
    ''' All machine controls respond to a particular web address
    ''' </summary>
    ''' <value>A <see cref="String">String</see> object.</value>
    <[DataMember]()> _
    <[EdmScalarPropertyAttribute]()> _
    Public Property MCCallBackUrl() As String
        Get
            Return _MCCallBackUrl
        End Get
        Set(ByVal value As String)
            OnMCCallBackUrlChanging(value)
            ReportPropertyChanging("MCCallBackUrl")
            ' True allows Nothing, which matches the attribute above; that attribute omits
            ' IsNullable, so the member counts as nullable. Nothing and an empty string are both
            ' stored as they are.
            _MCCallBackUrl = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("MCCallBackUrl")
            OnMCCallBackUrlChanged()
        End Set
    End Property
    Private _MCCallBackUrl As String
    Partial Private Sub OnMCCallBackUrlChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnMCCallBackUrlChanged()
    End Sub

    ''' <summary>
    ''' Last time we successfully connected to the listed machine control
    ''' </summary>
    ''' <value>A <see cref="Nullable">Nullable</see>(Of <see cref="DateTime">DateTime</see>) object.</value>
    <[DataMember]()> _
    <[EdmScalarPropertyAttribute]()> _
    Public Property MCLastConnected() As Nullable(Of Date)
        Get
            Return _MCLastConnected
        End Get
        Set(ByVal value As Nullable(Of Date))
            OnMCLastConnectedChanging(value)
            ReportPropertyChanging("MCLastConnected")
            ' Nothing here means there is no last-connection time, which is distinct from any real
            ' date; reading Value without first checking HasValue throws
            ' InvalidOperationException.
            _MCLastConnected = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("MCLastConnected")
            OnMCLastConnectedChanged()
        End Set
    End Property
    Private _MCLastConnected As Nullable(Of Date)
    Partial Private Sub OnMCLastConnectedChanging(ByVal value As Nullable(Of Date))
    End Sub
    Partial Private Sub OnMCLastConnectedChanged()
    End Sub

    ''' <summary>
    ''' whether we should try to connect to the listed machine control or not
    ''' </summary>
    ''' <value>A <see cref="Boolean">Boolean</see> value.</value>
    <[DataMember]()> _
    <[EdmScalarPropertyAttribute](IsNullable:=False)> _
    Public Property MCEnabled() As Boolean
        Get
            Return _MCEnabled
        End Get
        Set(ByVal value As Boolean)
            OnMCEnabledChanging(value)
            ReportPropertyChanging("MCEnabled")
            ' Independent of MCConnected: setting either flag leaves the other unchanged, and
            ' nothing in this class keeps the two consistent.
            _MCEnabled = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("MCEnabled")
            OnMCEnabledChanged()
        End Set
    End Property
    Private _MCEnabled As Boolean
    Partial Private Sub OnMCEnabledChanging(ByVal value As Boolean)
    End Sub
    Partial Private Sub OnMCEnabledChanged()
    End Sub

    ''' <summary>
    ''' Contractor Address1 from machine control data (or from above data if blank in MC data)
    ''' </summary>
    ''' <value>A <see cref="String">String</see> object.</value>
    <[DataMember]()> _
    <[EdmScalarPropertyAttribute]()> _
    Public Property Address1() As String
        Get
            Return _Address1
        End Get
        Set(ByVal value As String)
            OnAddress1Changing(value)
            ReportPropertyChanging("Address1")
            ' Accepts Nothing, and the setter stores exactly what it receives; the fallback to
            ' other data that the description mentions is not applied in this setter.
            _Address1 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Address1")
            OnAddress1Changed()
        End Set
    End Property
    Private _Address1 As String
    Partial Private Sub OnAddress1Changing(ByVal value As String)
    End Sub
    Partial Private Sub OnAddress1Changed()
    End Sub

    ''' <summary>
    ''' Contractor City from machine control data (or from above data if blank in MC data)
    ''' </summary>
    ''' <value>A <see cref="String">String</see> object.</value>
    <[DataMember]()> _
    <[EdmScalarPropertyAttribute]()> _
    Public Property City() As String
        Get
            Return _City
        End Get
        Set(ByVal value As String)
            OnCityChanging(value)
            ReportPropertyChanging("City")
            ' Like the other address fields, it gets no length or format check here; any column
            ' limit appears only when changes are saved.
            _City = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("City")
            OnCityChanged()
        End Set
    End Property
    Private _City As String
    Partial Private Sub OnCityChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCityChanged()
    End Sub

    ''' <summary>
    ''' Contractor State from machine control data (or from above data if blank in MC data)
    ''' </summary>
    ''' <value>A <see cref="String">String</see> object.</value>
    <[DataMember]()> _
    <[EdmScalarPropertyAttribute]()> _
    Public Property State() As String
        Get
            Return _State
        End Get
        Set(ByVal value As String)
            OnStateChanging(value)
            ReportPropertyChanging("State")
            _State = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("State")
            OnStateChanged()
        End Set
    End Property
    Private _State As String
    Partial Private Sub OnStateChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnStateChanged()
    End Sub

    ''' <summary>
    ''' Contractor Zip from machine control data (or from above data if blank in MC data)
    ''' </summary>
    ''' <value>A <see cref="String">String</see> object.</value>
    <[DataMember]()> _
    <[EdmScalarPropertyAttribute]()> _
    Public Property Zip() As String
        Get
            Return _Zip
        End Get
        Set(ByVal value As String)
            OnZipChanging(value)
            ReportPropertyChanging("Zip")
            ' Held as a string, so leading zeros and letters are kept; no format is checked.
            _Zip = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Zip")
            OnZipChanged()
        End Set
    End Property
    Private _Zip As String
    Partial Private Sub OnZipChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnZipChanged()
    End Sub

    ''' <summary>
    ''' Contractor Country from machine control data (or from above data if blank in MC data)
    ''' </summary>
    ''' <value>A <see cref="String">String</see> object.</value>
    <[DataMember]()> _
    <[EdmScalarPropertyAttribute]()> _
    Public Property Country() As String
        Get
            Return _Country
        End Get
        Set(ByVal value As String)
            OnCountryChanging(value)
            ReportPropertyChanging("Country")
            _Country = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Country")
            OnCountryChanged()
        End Set
    End Property
    Private _Country As String
    Partial Private Sub OnCountryChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCountryChanged()
    End Sub

    ''' <summary>
    ''' Optional integers use Nullable(Of Integer) so the type matches the attribute, which is
    ''' nullable by default.
    ''' </summary>
    <[DataMember]()> _
    <[EdmScalarPropertyAttribute]()> _
    Public Property Company_ID() As Nullable(Of Integer)
        Get
            Return _Company_ID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            OnCompany_IDChanging(value)
            ReportPropertyChanging("Company_ID")
            ' Nothing and zero are different values here, and SetValidValue returns either one
            ' unchanged, so a caller can tell an unset reference from an explicit zero.
            _Company_ID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Company_ID")
            OnCompany_IDChanged()
        End Set
    End Property
    Private _Company_ID As Nullable(Of Integer)
    Partial Private Sub OnCompany_IDChanging(ByVal value As Nullable(Of Integer))
    End Sub
    Partial Private Sub OnCompany_IDChanged()
    End Sub

    <[DataMember]()> _
    <[EdmScalarPropertyAttribute]()> _
    Public Property Division_ID() As Nullable(Of Integer)
        Get
            Return _Division_ID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            OnDivision_IDChanging(value)
            ReportPropertyChanging("Division_ID")
            ' Same nullable handling as Company_ID; the setter does not check that the two values
            ' belong together.
            _Division_ID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Division_ID")
            OnDivision_IDChanged()
        End Set
    End Property
    Private _Division_ID As Nullable(Of Integer)
    Partial Private Sub OnDivision_IDChanging(ByVal value As Nullable(Of Integer))
    End Sub
    Partial Private Sub OnDivision_IDChanged()
    End Sub

    ''' <summary>
    ''' Unique ID provided by Contractor for the Install Location of the Contractor
    ''' </summary>
    ''' <value>A <see cref="String">String</see> object.</value>
    <[DataMember]()> _
    <[EdmScalarPropertyAttribute]()> _
    Public Property Install_ID() As String
        Get
            Return _Install_ID
        End Get
        Set(ByVal value As String)
            OnInstall_IDChanging(value)
            ReportPropertyChanging("Install_ID")
            ' Nullable, unlike Contractor_ID, so Nothing is stored without error.
            _Install_ID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Install_ID")
            OnInstall_IDChanged()
        End Set
    End Property
    Private _Install_ID As String
    Partial Private Sub OnInstall_IDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnInstall_IDChanged()
    End Sub

    ''' <summary>
    ''' Unique ID provided by Contractor for the Contractor
    ''' </summary>
    ''' <value>A <see cref="String">String</see> object.</value>
    <[DataMember]()> _
    <[EdmScalarPropertyAttribute]()> _
    Public Property Auth_ID() As String
        Get
            Return _Auth_ID
        End Get
        Set(ByVal value As String)
            OnAuth_IDChanging(value)
            ReportPropertyChanging("Auth_ID")
            _Auth_ID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Auth_ID")
            OnAuth_IDChanged()
        End Set
    End Property
    Private _Auth_ID As String
    Partial Private Sub OnAuth_IDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnAuth_IDChanged()
    End Sub

    <[DataMember]()> _
    <[EdmScalarPropertyAttribute]()> _
    Public Property DAAcctName() As String
        Get
            Return _DAAcctName
        End Get
        Set(ByVal value As String)
            OnDAAcctNameChanging(value)
            ReportPropertyChanging("DAAcctName")
            ' Accepts Nothing or any string with no trimming, so values differing only in spaces
            ' stay distinct.
            _DAAcctName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("DAAcctName")
            OnDAAcctNameChanged()
        End Set
    End Property
    Private _DAAcctName As String
    Partial Private Sub OnDAAcctNameChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnDAAcctNameChanged()
    End Sub

    <[DataMember]()> _
    <[EdmScalarPropertyAttribute]()> _
    Public Property ContactPhone() As String
        Get
            Return _ContactPhone
        End Get
        Set(ByVal value As String)
            OnContactPhoneChanging(value)
            ReportPropertyChanging("ContactPhone")
            ' Stored as free text; no check is made on digits or format.
            _ContactPhone = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ContactPhone")
            OnContactPhoneChanged()
        End Set
    End Property
    Private _ContactPhone As String
    Partial Private Sub OnContactPhoneChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnContactPhoneChanged()
    End Sub

    ''' <summary>
    ''' Division Name from machine control data (or from above data is blank in MC data)
    ''' </summary>
    ''' <value>A <see cref="String">String</see> object.</value>
    <[DataMember]()> _
    <[EdmScalarPropertyAttribute]()> _
    Public Property DivName() As String
        Get
            Return _DivName
        End Get
        Set(ByVal value As String)
            OnDivNameChanging(value)
            ReportPropertyChanging("DivName")
            _DivName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("DivName")
            OnDivNameChanged()
        End Set
    End Property
    Private _DivName As String
    Partial Private Sub OnDivNameChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnDivNameChanged()
    End Sub

    ''' <summary>
    ''' used for linking to other RenbeVio databases
    ''' </summary>
    ''' <value>A <see cref="Nullable">Nullable</see>(Of <see cref="Integer">Integer</see>) object.</value>
    <[DataMember]()> _
    <[EdmScalarPropertyAttribute]()> _
    Public Property BSCompany_ID2() As Nullable(Of Integer)
        Get
            Return _BSCompany_ID2
        End Get
        Set(ByVal value As Nullable(Of Integer))
            OnBSCompany_ID2Changing(value)
            ReportPropertyChanging("BSCompany_ID2")
            ' Nullable like Company_ID; SetValidValue passes the value through unchanged,
            ' including Nothing.
            _BSCompany_ID2 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("BSCompany_ID2")
            OnBSCompany_ID2Changed()
        End Set
    End Property
    Private _BSCompany_ID2 As Nullable(Of Integer)
    Partial Private Sub OnBSCompany_ID2Changing(ByVal value As Nullable(Of Integer))
    End Sub
    Partial Private Sub OnBSCompany_ID2Changed()
    End Sub

    <[DataMember]()> _
    <[EdmScalarPropertyAttribute]()> _
    Public Property DoNotBill() As Nullable(Of Boolean)
        Get
            Return _DoNotBill
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            OnDoNotBillChanging(value)
            ReportPropertyChanging("DoNotBill")
            ' Three states are possible: True, False and Nothing. In a Visual Basic If, Nothing
            ' counts as False, while comparing it with = False yields Nothing rather than True, so
            ' each caller decides how an unset flag is treated.
            _DoNotBill = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DoNotBill")
            OnDoNotBillChanged()
        End Set
    End Property
    Private _DoNotBill As Nullable(Of Boolean)
    Partial Private Sub OnDoNotBillChanging(ByVal value As Nullable(Of Boolean))
    End Sub
    Partial Private Sub OnDoNotBillChanged()
    End Sub

    <[DataMember]()> _
    <[EdmScalarPropertyAttribute]()> _
    Public Property AccountServiceId() As Nullable(Of Integer)
        Get
            Return _AccountServiceId
        End Get
        Set(ByVal value As Nullable(Of Integer))
            OnAccountServiceIdChanging(value)
            ReportPropertyChanging("AccountServiceId")
            ' Nothing leaves this optional reference unset; any integer, including zero or a
            ' negative value, is accepted.
            _AccountServiceId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AccountServiceId")
            OnAccountServiceIdChanged()
        End Set
    End Property
    Private _AccountServiceId As Nullable(Of Integer)
    Partial Private Sub OnAccountServiceIdChanging(ByVal value As Nullable(Of Integer))
    End Sub
    Partial Private Sub OnAccountServiceIdChanged()
    End Sub

    ''' <summary>
    ''' ID of user in User database that Contractor corresponds to (zero is if none)
    ''' </summary>
    ''' <value>A <see cref="Integer">Integer</see> object.</value>
    <[DataMember]()> _
    <[EdmScalarPropertyAttribute](IsNullable:=False)> _
    Public Property User_ID() As Integer
        Get
            Return _User_ID
        End Get
        Set(ByVal value As Integer)
            OnUser_IDChanging(value)
            ReportPropertyChanging("User_ID")
            ' Zero is accepted like any other integer, which is how the no-user case in the
            ' description is stored; because a new object also starts at zero, an unset User_ID
            ' and an explicit none look the same.
            _User_ID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("User_ID")
            OnUser_IDChanged()
        End Set
    End Property
    Private _User_ID As Integer
    Partial Private Sub OnUser_IDChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnUser_IDChanged()
    End Sub

    <[DataMember]()> _
    <[EdmScalarPropertyAttribute]()> _
    Public Property BillingUserName() As String
        Get
            Return _BillingUserName
        End Get
        Set(ByVal value As String)
            OnBillingUserNameChanging(value)
            ReportPropertyChanging("BillingUserName")
            ' Unlike ConUserName this member is nullable, so a record can exist with no billing
            ' user name while its connection user name is still required.
            _BillingUserName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("BillingUserName")
            OnBillingUserNameChanged()
        End Set
    End Property
    Private _BillingUserName As String
    Partial Private Sub OnBillingUserNameChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnBillingUserNameChanged()
    End Sub

    ''' <summary>
    ''' Billing password
    ''' </summary>
    ''' <value>A <see cref="String">String</see> object.</value>
    <[DataMember]()> _
    <[EdmScalarPropertyAttribute]()> _
    Public Property BillingPassword() As String
        Get
            Return _BillingPassword
        End Get
        Set(ByVal value As String)
            OnBillingPasswordChanging(value)
            ReportPropertyChanging("BillingPassword")
            ' Passes True, so Nothing is stored without error; the value is kept and serialized
            ' exactly as given, like ConPassword.
            _BillingPassword = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("BillingPassword")
            OnBillingPasswordChanged()
        End Set
    End Property
    Private _BillingPassword As String
    Partial Private Sub OnBillingPasswordChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnBillingPasswordChanged()
    End Sub

    <[DataMember]()> _
    <[EdmScalarPropertyAttribute]()> _
    Public Property VendorPhoneNumber() As String
        Get
            Return _VendorPhoneNumber
        End Get
        Set(ByVal value As String)
            OnVendorPhoneNumberChanging(value)
            ReportPropertyChanging("VendorPhoneNumber")
            ' Stored as free text with no format check; Nothing is allowed.
            _VendorPhoneNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("VendorPhoneNumber")
            OnVendorPhoneNumberChanged()
        End Set
    End Property
    Private _VendorPhoneNumber As String
    Partial Private Sub OnVendorPhoneNumberChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnVendorPhoneNumberChanged()
    End Sub

#End Region

End Class
