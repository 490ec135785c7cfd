Imports System.Runtime.Serialization
Imports System.Data.Entity.Core.Objects.DataClasses


'''<summary>
''' There are no comments for DAAUser in the schema.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="DAAssistantModel", Name:="DAAUser"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class DAAUser
    Inherits EntityObject
    
    ''' <summary>
    ''' Each setter writes one of these fields between its two report calls. Code that assigns a
    ''' field directly bypasses change tracking, so the value shows in memory but is not saved.
    ''' A Nullable(Of T) field maps to a column the model allows to be NULL. Every String field
    ''' accepts Nothing except _email.
    ''' </summary>
    Private _User_id As Integer
    Private _BSCompany_ID As Nullable(Of Integer)
    Private _Sales_ID As Nullable(Of Integer)
    Private _DAWebService As String
    Private _Password As String
    Private _FirstName As String
    Private _MidName As String
    Private _LastName As String
    Private _Company As String
    Private _Address1 As String
    Private _Address2 As String
    Private _City As String
    Private _State As String
    Private _Zip As String
    Private _Country As String
    Private _Phone As String
    Private _Fax As String
    Private _email As String
    Private _LoginCount As Nullable(Of Long)
    Private _LastLogin As Nullable(Of Date)
    Private _RegDate As Nullable(Of Date)
    Private _AccessLevel As Nullable(Of Boolean)
    Private _UStatus As Nullable(Of Integer)
    Private _UBillType As String
    Private _UCCNum As String
    Private _UCCVer As String
    Private _UCCExpMo As Nullable(Of Short)
    Private _UCCExpYear As Nullable(Of Integer)
    Private _UCCSecCode As String
    Private _LastBillMonth As Nullable(Of Short)
    Private _Source As String
    Private _BillAddr1 As String
    Private _BillAddr2 As String
    Private _BillCity As String
    Private _BillState As String
    Private _BillZip As String
    Private _BillName As String
    Private _BeaconProds As Nullable(Of Integer)
    ''' <summary>
    ''' A new object holds False here until CreateDAAUser or the setter assigns it, because
    ''' Boolean defaults to False.
    ''' </summary>
    Private _DoNotMail As Boolean
    Private _Exported As Nullable(Of Boolean)
    Private _CleanCompany As String
    Private _CleanAddress1 As String
    Private _CleanAddress2 As String
    Private _Remarks As String
    Private _PromoCode As String
    Private _EtaAdditionalMin As Nullable(Of Integer)
    
    '''<summary>
    ''' Create a new DAAUser object.
    '''</summary>
    '''<param name="user_id">Initial value of User_id.</param>
    '''<param name="email">Initial value of email.</param>
    '''<param name="doNotMail">Initial value of DoNotMail.</param>
    Public Shared Function CreateDAAUser(ByVal user_id As Integer, ByVal email As String, ByVal doNotMail As Boolean) As DAAUser
        ' Only the members the model marks non-nullable are set here: the key, email and
        ' DoNotMail. Every other property stays Nothing until assigned. The object is not
        ' attached to any context yet, so these assignments are not recorded as modifications.
        ' It enters tracking as Added once it is added to a context.
        Dim newUser As DAAUser = New DAAUser()
        newUser.User_id = user_id
        ' Passing Nothing for email makes this assignment throw ConstraintException, so no
        ' user object comes back without an email value.
        newUser.email = email
        newUser.DoNotMail = doNotMail
        Return newUser
    End Function
    
    '''<summary>
    ''' There are no comments for Property User_id in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property User_id() As Integer
        Get
            Return Me._User_id
        End Get
        Set
            ' User_id is the entity key. Once the object is attached to a context in any state
            ' other than Added, this call throws InvalidOperationException before the field is
            ' written. The key can be set freely only while the object is detached or newly
            ' added, so code that needs a different id must create a new object instead.
            Me.ReportPropertyChanging("User_id")
            ' For value types, SetValidValue returns the value it is given. The Changing and
            ' Changed calls around it are what mark the key as modified.
            Me._User_id = StructuralObject.SetValidValue(value)
            ' This call must run after the field is written and must pair with the
            ' ReportPropertyChanging call above under the same name. The state manager keeps
            ' the original value at the first call and the new value at this one. Dropping
            ' either call, or putting the assignment outside them, means the column is not
            ' marked modified and SaveChanges skips it.
            Me.ReportPropertyChanged("User_id")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property BSCompany_ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property BSCompany_ID() As Nullable(Of Integer)
        Get
            Return Me._BSCompany_ID
        End Get
        Set
            ' The name passed to both report calls must match the model's property name
            ' exactly, including case. If the model does not know the name, the call throws
            ' ArgumentException. Renaming the property or the model member means changing this
            ' string in both places.
            Me.ReportPropertyChanging("BSCompany_ID")
            Me._BSCompany_ID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("BSCompany_ID")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property Sales_ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property Sales_ID() As Nullable(Of Integer)
        Get
            Return Me._Sales_ID
        End Get
        Set
            Me.ReportPropertyChanging("Sales_ID")
            Me._Sales_ID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Sales_ID")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property DAWebService in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DAWebService() As String
        Get
            Return Me._DAWebService
        End Get
        Set
            Me.ReportPropertyChanging("DAWebService")
            ' True lets SetValidValue accept Nothing, so clearing the property stores NULL for
            ' this column. The string is stored as passed, with no trimming, length check or
            ' format check at this point. The same rule holds for every string setter below
            ' that passes True.
            Me._DAWebService = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DAWebService")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property Password in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property Password() As String
        Get
            Return Me._Password
        End Get
        Set
            Me.ReportPropertyChanging("Password")
            ' The string is stored exactly as assigned, with no change applied in this setter.
            ' Nothing stores NULL because the second argument is True.
            Me._Password = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Password")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property FirstName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property FirstName() As String
        Get
            Return Me._FirstName
        End Get
        Set
            Me.ReportPropertyChanging("FirstName")
            Me._FirstName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("FirstName")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property MidName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property MidName() As String
        Get
            Return Me._MidName
        End Get
        Set
            Me.ReportPropertyChanging("MidName")
            Me._MidName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MidName")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property LastName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property LastName() As String
        Get
            Return Me._LastName
        End Get
        Set
            Me.ReportPropertyChanging("LastName")
            Me._LastName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("LastName")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property Company in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property Company() As String
        Get
            Return Me._Company
        End Get
        Set
            Me.ReportPropertyChanging("Company")
            Me._Company = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Company")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property Address1 in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property Address1() As String
        Get
            Return Me._Address1
        End Get
        Set
            Me.ReportPropertyChanging("Address1")
            Me._Address1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Address1")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property Address2 in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property Address2() As String
        Get
            Return Me._Address2
        End Get
        Set
            Me.ReportPropertyChanging("Address2")
            Me._Address2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Address2")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property City in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property City() As String
        Get
            Return Me._City
        End Get
        Set
            Me.ReportPropertyChanging("City")
            Me._City = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("City")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property State in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property [State]() As String
        Get
            Return Me._State
        End Get
        Set
            ' The brackets only escape the identifier in Visual Basic and are not part of its
            ' name. The reported name is therefore "State" without them, matching the model.
            Me.ReportPropertyChanging("State")
            Me._State = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("State")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property Zip in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property Zip() As String
        Get
            Return Me._Zip
        End Get
        Set
            Me.ReportPropertyChanging("Zip")
            Me._Zip = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Zip")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property Country in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property Country() As String
        Get
            Return Me._Country
        End Get
        Set
            Me.ReportPropertyChanging("Country")
            Me._Country = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Country")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property Phone in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property Phone() As String
        Get
            Return Me._Phone
        End Get
        Set
            Me.ReportPropertyChanging("Phone")
            Me._Phone = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Phone")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property Fax in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property Fax() As String
        Get
            Return Me._Fax
        End Get
        Set
            Me.ReportPropertyChanging("Fax")
            Me._Fax = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Fax")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property email in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property email() As String
        Get
            Return Me._email
        End Get
        Set
            Me.ReportPropertyChanging("email")
            ' False makes SetValidValue throw ConstraintException when the value is Nothing.
            ' The field then keeps its old value and ReportPropertyChanged below is never
            ' reached, even though ReportPropertyChanging above already ran. An empty string
            ' is not Nothing and is accepted.
            Me._email = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("email")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property LoginCount in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property LoginCount() As Nullable(Of Long)
        Get
            Return Me._LoginCount
        End Get
        Set
            ' Nullable arithmetic in Visual Basic propagates Nothing. LoginCount + 1 turns 5
            ' into 6, but leaves Nothing as Nothing. Code that counts logins must replace
            ' Nothing with 0 first or the count never starts.
            Me.ReportPropertyChanging("LoginCount")
            Me._LoginCount = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LoginCount")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property LastLogin in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property LastLogin() As Nullable(Of Date)
        Get
            Return Me._LastLogin
        End Get
        Set
            ' The Date is stored with no conversion of its Kind or time zone. A local time and
            ' a UTC time for the same instant are saved as different values.
            Me.ReportPropertyChanging("LastLogin")
            Me._LastLogin = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LastLogin")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property RegDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property RegDate() As Nullable(Of Date)
        Get
            Return Me._RegDate
        End Get
        Set
            ' RegDate has the same rule as LastLogin: the Date is stored unchanged, and
            ' Nothing stores NULL.
            Me.ReportPropertyChanging("RegDate")
            Me._RegDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RegDate")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property AccessLevel in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property AccessLevel() As Nullable(Of Boolean)
        Get
            Return Me._AccessLevel
        End Get
        Set
            ' This is three-valued: True, False or Nothing. In Visual Basic, If
            ' user.AccessLevel Then treats Nothing as False. By contrast, user.AccessLevel =
            ' False yields Nothing when the value is Nothing, so that comparison does not
            ' select unset rows.
            Me.ReportPropertyChanging("AccessLevel")
            Me._AccessLevel = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AccessLevel")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property UStatus in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property UStatus() As Nullable(Of Integer)
        Get
            Return Me._UStatus
        End Get
        Set
            Me.ReportPropertyChanging("UStatus")
            Me._UStatus = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UStatus")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property UBillType in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property UBillType() As String
        Get
            Return Me._UBillType
        End Get
        Set
            Me.ReportPropertyChanging("UBillType")
            Me._UBillType = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("UBillType")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property UCCNum in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property UCCNum() As String
        Get
            Return Me._UCCNum
        End Get
        Set
            Me.ReportPropertyChanging("UCCNum")
            Me._UCCNum = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("UCCNum")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property UCCVer in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property UCCVer() As String
        Get
            Return Me._UCCVer
        End Get
        Set
            Me.ReportPropertyChanging("UCCVer")
            Me._UCCVer = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("UCCVer")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property UCCExpMo in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property UCCExpMo() As Nullable(Of Short)
        Get
            Return Me._UCCExpMo
        End Get
        Set
            ' No range is enforced here. Any Short value, including 0, 13 or a negative
            ' number, is stored as given. Any check on month values has to happen before this
            ' property is set.
            Me.ReportPropertyChanging("UCCExpMo")
            Me._UCCExpMo = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UCCExpMo")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property UCCExpYear in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property UCCExpYear() As Nullable(Of Integer)
        Get
            Return Me._UCCExpYear
        End Get
        Set
            ' Any Integer is accepted for the year. A two-digit value such as 27 and a
            ' four-digit value such as 2027 are both stored unchanged, so readers must not
            ' assume either form.
            Me.ReportPropertyChanging("UCCExpYear")
            Me._UCCExpYear = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UCCExpYear")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property UCCSecCode in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property UCCSecCode() As String
        Get
            Return Me._UCCSecCode
        End Get
        Set
            Me.ReportPropertyChanging("UCCSecCode")
            Me._UCCSecCode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("UCCSecCode")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property LastBillMonth in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property LastBillMonth() As Nullable(Of Short)
        Get
            Return Me._LastBillMonth
        End Get
        Set
            ' As with the card month, any Short is stored unchanged, and Nothing stores NULL.
            Me.ReportPropertyChanging("LastBillMonth")
            Me._LastBillMonth = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LastBillMonth")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property Source in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property Source() As String
        Get
            Return Me._Source
        End Get
        Set
            Me.ReportPropertyChanging("Source")
            Me._Source = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Source")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property BillAddr1 in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property BillAddr1() As String
        Get
            Return Me._BillAddr1
        End Get
        Set
            Me.ReportPropertyChanging("BillAddr1")
            Me._BillAddr1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BillAddr1")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property BillAddr2 in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property BillAddr2() As String
        Get
            Return Me._BillAddr2
        End Get
        Set
            Me.ReportPropertyChanging("BillAddr2")
            Me._BillAddr2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BillAddr2")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property BillCity in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property BillCity() As String
        Get
            Return Me._BillCity
        End Get
        Set
            Me.ReportPropertyChanging("BillCity")
            Me._BillCity = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BillCity")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property BillState in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property BillState() As String
        Get
            Return Me._BillState
        End Get
        Set
            Me.ReportPropertyChanging("BillState")
            Me._BillState = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BillState")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property BillZip in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property BillZip() As String
        Get
            Return Me._BillZip
        End Get
        Set
            Me.ReportPropertyChanging("BillZip")
            Me._BillZip = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BillZip")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property BillName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property BillName() As String
        Get
            Return Me._BillName
        End Get
        Set
            Me.ReportPropertyChanging("BillName")
            Me._BillName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BillName")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property BeaconProds in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property BeaconProds() As Nullable(Of Integer)
        Get
            Return Me._BeaconProds
        End Get
        Set
            Me.ReportPropertyChanging("BeaconProds")
            Me._BeaconProds = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("BeaconProds")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property DoNotMail in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DoNotMail() As Boolean
        Get
            Return Me._DoNotMail
        End Get
        Set
            ' The model marks this non-nullable, so the field is a plain Boolean. Assigning
            ' Nothing in Visual Basic converts to False before it reaches the setter. A caller
            ' therefore cannot store an "unknown" mailing choice; it becomes False.
            Me.ReportPropertyChanging("DoNotMail")
            Me._DoNotMail = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DoNotMail")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property Exported in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property Exported() As Nullable(Of Boolean)
        Get
            Return Me._Exported
        End Get
        Set
            ' Exported is three-valued like AccessLevel. Nothing and False are distinct stored
            ' values, and a test written as If user.Exported Then treats both the same.
            Me.ReportPropertyChanging("Exported")
            Me._Exported = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Exported")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property CleanCompany in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property CleanCompany() As String
        Get
            Return Me._CleanCompany
        End Get
        Set
            Me.ReportPropertyChanging("CleanCompany")
            Me._CleanCompany = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CleanCompany")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property CleanAddress1 in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property CleanAddress1() As String
        Get
            Return Me._CleanAddress1
        End Get
        Set
            Me.ReportPropertyChanging("CleanAddress1")
            Me._CleanAddress1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CleanAddress1")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property CleanAddress2 in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property CleanAddress2() As String
        Get
            Return Me._CleanAddress2
        End Get
        Set
            Me.ReportPropertyChanging("CleanAddress2")
            Me._CleanAddress2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CleanAddress2")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property Remarks in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property Remarks() As String
        Get
            Return Me._Remarks
        End Get
        Set
            Me.ReportPropertyChanging("Remarks")
            Me._Remarks = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Remarks")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property PromoCode in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property PromoCode() As String
        Get
            Return Me._PromoCode
        End Get
        Set
            Me.ReportPropertyChanging("PromoCode")
            Me._PromoCode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PromoCode")
        End Set
    End Property
    
    '''<summary>
    ''' There are no comments for Property EtaAdditionalMin in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property EtaAdditionalMin() As Nullable(Of Integer)
        Get
            Return Me._EtaAdditionalMin
        End Get
        Set
            ' Any Integer is accepted, including zero and negative numbers. Nothing stores
            ' NULL, and any arithmetic using it yields Nothing.
            Me.ReportPropertyChanging("EtaAdditionalMin")
            Me._EtaAdditionalMin = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EtaAdditionalMin")
        End Set
    End Property
End Class
