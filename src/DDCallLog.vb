' Defines an Entity Framework entity that holds one call record keyed by the integer DDCall_ID,
' with scalar columns for locations, destinations, times, statuses, amounts and free-text notes.
' Values reach it through the shared CreateDDCallLog factory, which fills the three required
' members, or through the property setters. Each setter follows the same order: report the coming
' change, validate and store the value in a private backing field, then report the finished
' change. That order keeps the EF change tracker and any PropertyChanged listeners in step with
' every edit. The backing fields are the only state, and getters read them directly. The
' attributes let the same object be materialized by an ObjectContext, written by
' DataContractSerializer, or binary-serialized.
Imports System
Imports System.Data.Entity.Core.EntityClient
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' EdmEntityTypeAttribute binds this class to the DDCallLog entity type in the DAAssistantModel
''' conceptual namespace, so the model's property names must match the property names below.
''' IsReference:=True makes DataContractSerializer write an instance once and refer to it by id
''' afterwards, which keeps shared or cyclic references intact. Serializable lets binary formatters
''' copy the private backing fields.
''' </summary>
<Serializable(), _
 EdmEntityTypeAttribute(NamespaceName:="DAAssistantModel", Name:="DDCallLog"), _
 DataContractAttribute(IsReference:=True)> _
Public Class DDCallLog
    Inherits EntityObject
    #Region "Factory Method"

    '''Create a new DDCallLog object.
    '''<param name="contractor_ID">Initial value of Contractor_ID.</param>
    '''<param name="dDCall_ID">Initial value of DDCall_ID.</param>
    '''<param name="dDErrors">Initial value of DDErrors.</param>
    Public Shared Function CreateDDCallLog(ByVal contractor_ID As String, ByVal dDCall_ID As Integer, ByVal dDErrors As String) As DDCallLog
        ' The new instance belongs to no context yet, so its changes are not tracked for saving
        ' until the caller adds or attaches it.
        Dim newCallLog As DDCallLog = New DDCallLog()
        ' Assigning through the property rather than the field runs SetValidValue with nullability
        ' off, so passing Nothing for contractor_ID throws ConstraintException here and no object
        ' is returned.
        newCallLog.Contractor_ID = contractor_ID
        ' Any Integer is accepted, including 0 and negative numbers; nothing here checks that the
        ' key is unique.
        newCallLog.DDCall_ID = dDCall_ID
        ' This follows the same rule as Contractor_ID: Nothing throws ConstraintException, and any
        ' other string is stored as given.
        newCallLog.DDErrors = dDErrors
        ' Every other member keeps its default, which is Nothing for strings and nullable values.
        ' For example, ETA and DDCNLTime have no value until a caller assigns them.
        Return newCallLog
    End Function

    #End Region
    #Region "Primitive Properties"

    
    ''' <summary>
    ''' EdmScalarPropertyAttribute is used without a Name, so EF matches this property to the
    ''' conceptual property of the same name. DataMemberAttribute serializes it under that name too,
    ''' so renaming any property here breaks both the model mapping and previously serialized data.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property AddInfo() As String
        Get
            ' Getters return the backing field directly, with no notification or lazy loading, so
            ' reading a property never changes tracking state.
            Return Me._AddInfo
        End Get
        Set
            ' The change is reported before the field changes, so the tracker can record the
            ' original value and PropertyChanging listeners still see the old one. The string must
            ' equal the property name, because the tracker looks up the member by that text.
            Me.ReportPropertyChanging("AddInfo")
            ' Passing True to SetValidValue permits Nothing. The string is then stored as given,
            ' with no trimming, length check or format check in this setter.
            Me._AddInfo = StructuralObject.SetValidValue(value, true)
            ' The change is reported after assignment, so the tracker marks the member modified
            ' and PropertyChanged listeners read the new value. The setter does not compare the
            ' old and new values, so assigning identical text still raises both notifications.
            Me.ReportPropertyChanged("AddInfo")
        End Set
    End Property
    ''' <summary>
    ''' Under Serializable, binary serialization copies this private field rather than the property,
    ''' so a deserialized object regains the value without running the setter or its notifications.
    ''' </summary>
    Private _AddInfo As String

    ''' <summary>
    ''' Nullable(Of Short) holds -32768 through 32767, or no value at all. Nothing is distinct from
    ''' 0, so callers reading an amount must check HasValue before using Value.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property AddMoreTimeAmount() As System.Nullable(Of Short)
        Get
            Return Me._AddMoreTimeAmount
        End Get
        Set
            Me.ReportPropertyChanging("AddMoreTimeAmount")
            ' For nullable value types, SetValidValue performs no null check and returns the value
            ' unchanged, so Nothing is stored here and is later saved as a database NULL.
            Me._AddMoreTimeAmount = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AddMoreTimeAmount")
        End Set
    End Property
    Private _AddMoreTimeAmount As System.Nullable(Of Short)

    ''' <summary>
    ''' The value is stored as plain text; nothing in this class checks that it is a well-formed URL
    ''' or that its target exists.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property AttachmentUrl() As String
        Get
            Return Me._AttachmentUrl
        End Get
        Set
            Me.ReportPropertyChanging("AttachmentUrl")
            Me._AttachmentUrl = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AttachmentUrl")
        End Set
    End Property
    Private _AttachmentUrl As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property AvailBenefits() As String
        Get
            Return Me._AvailBenefits
        End Get
        Set
            Me.ReportPropertyChanging("AvailBenefits")
            Me._AvailBenefits = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AvailBenefits")
        End Set
    End Property
    Private _AvailBenefits As String

    ''' <summary>
    ''' No navigation property or association attribute in this class refers to this member. Setting
    ''' it only stores a number and neither loads nor validates any related record.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property BSMC_ID() As System.Nullable(Of Integer)
        Get
            Return Me._BSMC_ID
        End Get
        Set
            Me.ReportPropertyChanging("BSMC_ID")
            Me._BSMC_ID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("BSMC_ID")
        End Set
    End Property
    Private _BSMC_ID As System.Nullable(Of Integer)

    ''' <summary>
    ''' CallBox, CallFromLoc and the cross-street properties are independent free-text fields; no
    ''' setter combines or cross-checks them.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property CallBox() As String
        Get
            Return Me._CallBox
        End Get
        Set
            Me.ReportPropertyChanging("CallBox")
            Me._CallBox = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CallBox")
        End Set
    End Property
    Private _CallBox As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property CallFromLoc() As String
        Get
            Return Me._CallFromLoc
        End Get
        Set
            Me.ReportPropertyChanging("CallFromLoc")
            Me._CallFromLoc = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CallFromLoc")
        End Set
    End Property
    Private _CallFromLoc As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property CancelReason() As String
        Get
            Return Me._CancelReason
        End Get
        Set
            Me.ReportPropertyChanging("CancelReason")
            Me._CancelReason = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CancelReason")
        End Set
    End Property
    Private _CancelReason As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property CCASNotes() As String
        Get
            Return Me._CCASNotes
        End Get
        Set
            Me.ReportPropertyChanging("CCASNotes")
            Me._CCASNotes = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CCASNotes")
        End Set
    End Property
    Private _CCASNotes As String

    ''' <summary>
    ''' Phone numbers are kept as strings, so leading zeros, punctuation and extensions survive
    ''' unchanged, and the setter normalizes nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property ContactPhone() As String
        Get
            Return Me._ContactPhone
        End Get
        Set
            Me.ReportPropertyChanging("ContactPhone")
            Me._ContactPhone = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ContactPhone")
        End Set
    End Property
    Private _ContactPhone As String

    ''' <summary>
    ''' First and last names are separate nullable fields, and nothing here builds a full name. A
    ''' caller that joins them must handle either one being Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property ContFirstName() As String
        Get
            Return Me._ContFirstName
        End Get
        Set
            Me.ReportPropertyChanging("ContFirstName")
            Me._ContFirstName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ContFirstName")
        End Set
    End Property
    Private _ContFirstName As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property ContLastName() As String
        Get
            Return Me._ContLastName
        End Get
        Set
            Me.ReportPropertyChanging("ContLastName")
            Me._ContLastName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ContLastName")
        End Set
    End Property
    Private _ContLastName As String

    ''' <summary>
    ''' IsNullable:=false marks this member as required in the model, which matches the False passed
    ''' to SetValidValue in the setter. It is one of the three values the factory sets.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Contractor_ID() As String
        Get
            Return Me._Contractor_ID
        End Get
        Set
            ' When the value is Nothing, the next line throws after this notification has already
            ' been raised. The field then keeps its old value, and ReportPropertyChanged is not
            ' reached for that assignment.
            Me.ReportPropertyChanging("Contractor_ID")
            Me._Contractor_ID = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Contractor_ID")
        End Set
    End Property
    ''' <summary>
    ''' The field starts as Nothing when the object is built with New instead of the factory. The
    ''' required-value check lives only in the setter, so it never runs for a field that has not
    ''' been assigned.
    ''' </summary>
    Private _Contractor_ID As String

    ''' <summary>
    ''' CrsStreet1 and CrsStreet2 are stored independently, so either may be Nothing while the other
    ''' holds text.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property CrsStreet1() As String
        Get
            Return Me._CrsStreet1
        End Get
        Set
            Me.ReportPropertyChanging("CrsStreet1")
            Me._CrsStreet1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CrsStreet1")
        End Set
    End Property
    Private _CrsStreet1 As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property CrsStreet2() As String
        Get
            Return Me._CrsStreet2
        End Get
        Set
            Me.ReportPropertyChanging("CrsStreet2")
            Me._CrsStreet2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CrsStreet2")
        End Set
    End Property
    Private _CrsStreet2 As String

    ''' <summary>
    ''' EntityKeyProperty:=true makes this the member EF uses to build the EntityKey and to identify
    ''' the object within a context. It is the only key member, so two objects tracked by one
    ''' context cannot share a value.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DDCall_ID() As Integer
        Get
            Return Me._DDCall_ID
        End Get
        Set
            ' EF's change tracker refuses a change to a key member while the object is attached as
            ' Unchanged or Modified, so assign the key before the object is attached, or while it
            ' is still in the Added state.
            Me.ReportPropertyChanging("DDCall_ID")
            ' The Integer overload returns the value unchanged and applies no range or sign check.
            Me._DDCall_ID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DDCall_ID")
        End Set
    End Property
    ''' <summary>
    ''' The field holds 0 for an object created with New until the factory or the setter assigns it.
    ''' </summary>
    Private _DDCall_ID As Integer

    ''' <summary>
    ''' Date values are stored exactly as given, Kind included. No setter converts between time
    ''' zones, and nothing in this class relates these dates to the TimeZone string.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DDCNLTime() As System.Nullable(Of Date)
        Get
            Return Me._DDCNLTime
        End Get
        Set
            Me.ReportPropertyChanging("DDCNLTime")
            Me._DDCNLTime = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DDCNLTime")
        End Set
    End Property
    Private _DDCNLTime As System.Nullable(Of Date)

    ''' <summary>
    ''' Each timestamp property is set on its own, and no setter checks whether one time falls
    ''' before another.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DDDSPTime() As System.Nullable(Of Date)
        Get
            Return Me._DDDSPTime
        End Get
        Set
            Me.ReportPropertyChanging("DDDSPTime")
            Me._DDDSPTime = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DDDSPTime")
        End Set
    End Property
    Private _DDDSPTime As System.Nullable(Of Date)

    ''' <summary>
    ''' This member is required like Contractor_ID: the attribute and the False passed to
    ''' SetValidValue both disallow Nothing. A caller with no errors to record must therefore still
    ''' pass a non-Nothing string, and the factory demands one as well.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DDErrors() As String
        Get
            Return Me._DDErrors
        End Get
        Set
            Me.ReportPropertyChanging("DDErrors")
            ' Nothing throws ConstraintException before the field is written, so the earlier value
            ' is kept.
            Me._DDErrors = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("DDErrors")
        End Set
    End Property
    Private _DDErrors As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DDExportDest() As String
        Get
            Return Me._DDExportDest
        End Get
        Set
            Me.ReportPropertyChanging("DDExportDest")
            Me._DDExportDest = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DDExportDest")
        End Set
    End Property
    Private _DDExportDest As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DDGOATime() As System.Nullable(Of Date)
        Get
            Return Me._DDGOATime
        End Get
        Set
            Me.ReportPropertyChanging("DDGOATime")
            Me._DDGOATime = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DDGOATime")
        End Set
    End Property
    Private _DDGOATime As System.Nullable(Of Date)

    ''' <summary>
    ''' Nothing means no time has been recorded. The nullable type is what lets an unset time be
    ''' told apart from a default Date value.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DDReqMoreTimeSent() As System.Nullable(Of Date)
        Get
            Return Me._DDReqMoreTimeSent
        End Get
        Set
            Me.ReportPropertyChanging("DDReqMoreTimeSent")
            Me._DDReqMoreTimeSent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DDReqMoreTimeSent")
        End Set
    End Property
    Private _DDReqMoreTimeSent As System.Nullable(Of Date)

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DDRETTime() As System.Nullable(Of Date)
        Get
            Return Me._DDRETTime
        End Get
        Set
            Me.ReportPropertyChanging("DDRETTime")
            Me._DDRETTime = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DDRETTime")
        End Set
    End Property
    Private _DDRETTime As System.Nullable(Of Date)

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DDRSPTime() As System.Nullable(Of Date)
        Get
            Return Me._DDRSPTime
        End Get
        Set
            Me.ReportPropertyChanging("DDRSPTime")
            Me._DDRSPTime = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DDRSPTime")
        End Set
    End Property
    Private _DDRSPTime As System.Nullable(Of Date)

    ''' <summary>
    ''' The status is free text rather than an enumeration, so the class imposes no fixed set of
    ''' values.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DDStatus() As String
        Get
            Return Me._DDStatus
        End Get
        Set
            Me.ReportPropertyChanging("DDStatus")
            Me._DDStatus = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DDStatus")
        End Set
    End Property
    Private _DDStatus As String

    ''' <summary>
    ''' The destination address is spread over separate nullable string fields. None of them is
    ''' required, and no setter formats or validates them as a unit.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DestAddr1() As String
        Get
            Return Me._DestAddr1
        End Get
        Set
            Me.ReportPropertyChanging("DestAddr1")
            Me._DestAddr1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DestAddr1")
        End Set
    End Property
    Private _DestAddr1 As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DestAddr2() As String
        Get
            Return Me._DestAddr2
        End Get
        Set
            Me.ReportPropertyChanging("DestAddr2")
            Me._DestAddr2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DestAddr2")
        End Set
    End Property
    Private _DestAddr2 As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DestCity() As String
        Get
            Return Me._DestCity
        End Get
        Set
            Me.ReportPropertyChanging("DestCity")
            Me._DestCity = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DestCity")
        End Set
    End Property
    Private _DestCity As String

    ''' <summary>
    ''' The three DestHoursOP properties are plain strings that this class never parses, so time
    ''' arithmetic on them needs parsing elsewhere.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DestHoursOPMF() As String
        Get
            Return Me._DestHoursOPMF
        End Get
        Set
            Me.ReportPropertyChanging("DestHoursOPMF")
            Me._DestHoursOPMF = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DestHoursOPMF")
        End Set
    End Property
    Private _DestHoursOPMF As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DestHoursOPSat() As String
        Get
            Return Me._DestHoursOPSat
        End Get
        Set
            Me.ReportPropertyChanging("DestHoursOPSat")
            Me._DestHoursOPSat = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DestHoursOPSat")
        End Set
    End Property
    Private _DestHoursOPSat As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DestHoursOPSun() As String
        Get
            Return Me._DestHoursOPSun
        End Get
        Set
            Me.ReportPropertyChanging("DestHoursOPSun")
            Me._DestHoursOPSun = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DestHoursOPSun")
        End Set
    End Property
    Private _DestHoursOPSun As String

    ''' <summary>
    ''' Double stores binary approximations, so a value such as 40.1 may not compare equal after
    ''' arithmetic. Nothing also differs from 0.0, which is a real stored number, so code testing
    ''' for a missing value must check HasValue rather than compare with zero.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DestLat() As System.Nullable(Of Double)
        Get
            Return Me._DestLat
        End Get
        Set
            Me.ReportPropertyChanging("DestLat")
            Me._DestLat = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DestLat")
        End Set
    End Property
    Private _DestLat As System.Nullable(Of Double)

    ''' <summary>
    ''' This member is set independently of DestLat, so one may hold a value while the other is
    ''' Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DestLong() As System.Nullable(Of Double)
        Get
            Return Me._DestLong
        End Get
        Set
            Me.ReportPropertyChanging("DestLong")
            Me._DestLong = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DestLong")
        End Set
    End Property
    Private _DestLong As System.Nullable(Of Double)

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DestName() As String
        Get
            Return Me._DestName
        End Get
        Set
            Me.ReportPropertyChanging("DestName")
            Me._DestName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DestName")
        End Set
    End Property
    Private _DestName As String

    ''' <summary>
    ''' Although the name reads like a yes/no flag, this is a nullable String, so any text is
    ''' accepted. GOA_Allowed, by contrast, uses Nullable(Of Boolean).
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DestNightDropOk() As String
        Get
            Return Me._DestNightDropOk
        End Get
        Set
            Me.ReportPropertyChanging("DestNightDropOk")
            Me._DestNightDropOk = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DestNightDropOk")
        End Set
    End Property
    Private _DestNightDropOk As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DestPhone() As String
        Get
            Return Me._DestPhone
        End Get
        Set
            Me.ReportPropertyChanging("DestPhone")
            Me._DestPhone = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DestPhone")
        End Set
    End Property
    Private _DestPhone As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DestPhoneType() As String
        Get
            Return Me._DestPhoneType
        End Get
        Set
            Me.ReportPropertyChanging("DestPhoneType")
            Me._DestPhoneType = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DestPhoneType")
        End Set
    End Property
    Private _DestPhoneType As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DestState() As String
        Get
            Return Me._DestState
        End Get
        Set
            Me.ReportPropertyChanging("DestState")
            Me._DestState = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DestState")
        End Set
    End Property
    Private _DestState As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DestZip() As String
        Get
            Return Me._DestZip
        End Get
        Set
            Me.ReportPropertyChanging("DestZip")
            Me._DestZip = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DestZip")
        End Set
    End Property
    Private _DestZip As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DirTravel() As String
        Get
            Return Me._DirTravel
        End Get
        Set
            Me.ReportPropertyChanging("DirTravel")
            Me._DirTravel = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DirTravel")
        End Set
    End Property
    Private _DirTravel As String

    ''' <summary>
    ''' The Dis address fields match the Dest ones in type: they are nullable strings, alongside
    ''' DisLat and DisLong as nullable Doubles.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DisAddr1() As String
        Get
            Return Me._DisAddr1
        End Get
        Set
            Me.ReportPropertyChanging("DisAddr1")
            Me._DisAddr1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DisAddr1")
        End Set
    End Property
    Private _DisAddr1 As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DisAddr2() As String
        Get
            Return Me._DisAddr2
        End Get
        Set
            Me.ReportPropertyChanging("DisAddr2")
            Me._DisAddr2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DisAddr2")
        End Set
    End Property
    Private _DisAddr2 As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DisCity() As String
        Get
            Return Me._DisCity
        End Get
        Set
            Me.ReportPropertyChanging("DisCity")
            Me._DisCity = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DisCity")
        End Set
    End Property
    Private _DisCity As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DisLat() As System.Nullable(Of Double)
        Get
            Return Me._DisLat
        End Get
        Set
            Me.ReportPropertyChanging("DisLat")
            Me._DisLat = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DisLat")
        End Set
    End Property
    Private _DisLat As System.Nullable(Of Double)

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DisLocName() As String
        Get
            Return Me._DisLocName
        End Get
        Set
            Me.ReportPropertyChanging("DisLocName")
            Me._DisLocName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DisLocName")
        End Set
    End Property
    Private _DisLocName As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DisLocName2() As String
        Get
            Return Me._DisLocName2
        End Get
        Set
            Me.ReportPropertyChanging("DisLocName2")
            Me._DisLocName2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DisLocName2")
        End Set
    End Property
    Private _DisLocName2 As String

    ''' <summary>
    ''' DisLong is independent of DisLat, the same as DestLong is of DestLat.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DisLong() As System.Nullable(Of Double)
        Get
            Return Me._DisLong
        End Get
        Set
            Me.ReportPropertyChanging("DisLong")
            Me._DisLong = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DisLong")
        End Set
    End Property
    Private _DisLong As System.Nullable(Of Double)

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DispatcherName() As String
        Get
            Return Me._DispatcherName
        End Get
        Set
            Me.ReportPropertyChanging("DispatcherName")
            Me._DispatcherName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DispatcherName")
        End Set
    End Property
    Private _DispatcherName As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DisState() As String
        Get
            Return Me._DisState
        End Get
        Set
            Me.ReportPropertyChanging("DisState")
            Me._DisState = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DisState")
        End Set
    End Property
    Private _DisState As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DisZip() As String
        Get
            Return Me._DisZip
        End Get
        Set
            Me.ReportPropertyChanging("DisZip")
            Me._DisZip = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DisZip")
        End Set
    End Property
    Private _DisZip As String

    ''' <summary>
    ''' DriverETA is text, while ETA and MaxETA are Nullable(Of Short). The class holds both forms
    ''' without converting between them.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DriverETA() As String
        Get
            Return Me._DriverETA
        End Get
        Set
            Me.ReportPropertyChanging("DriverETA")
            Me._DriverETA = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DriverETA")
        End Set
    End Property
    Private _DriverETA As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DriverLoc() As String
        Get
            Return Me._DriverLoc
        End Get
        Set
            Me.ReportPropertyChanging("DriverLoc")
            Me._DriverLoc = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DriverLoc")
        End Set
    End Property
    Private _DriverLoc As String

    ''' <summary>
    ''' Decimal keeps base-10 fractions exactly, so 19.99 is stored as 19.99, unlike the Double
    ''' fields. Nothing means no estimate was set.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property EstPrice() As System.Nullable(Of Decimal)
        Get
            Return Me._EstPrice
        End Get
        Set
            Me.ReportPropertyChanging("EstPrice")
            Me._EstPrice = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EstPrice")
        End Set
    End Property
    Private _EstPrice As System.Nullable(Of Decimal)

    ''' <summary>
    ''' The range runs from -32768 to 32767. Converting a larger Integer such as 40000 into this
    ''' property throws OverflowException before the setter runs.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property ETA() As System.Nullable(Of Short)
        Get
            Return Me._ETA
        End Get
        Set
            Me.ReportPropertyChanging("ETA")
            Me._ETA = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ETA")
        End Set
    End Property
    Private _ETA As System.Nullable(Of Short)

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property ETACondition() As String
        Get
            Return Me._ETACondition
        End Get
        Set
            Me.ReportPropertyChanging("ETACondition")
            Me._ETACondition = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ETACondition")
        End Set
    End Property
    Private _ETACondition As String

    ''' <summary>
    ''' ExcludedCoverage and IncludedCoverage are independent strings, and nothing here prevents the
    ''' same text from appearing in both.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property ExcludedCoverage() As String
        Get
            Return Me._ExcludedCoverage
        End Get
        Set
            Me.ReportPropertyChanging("ExcludedCoverage")
            Me._ExcludedCoverage = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ExcludedCoverage")
        End Set
    End Property
    Private _ExcludedCoverage As String

    ''' <summary>
    ''' Nullable(Of Boolean) has three states: True, False and Nothing. In a VB If condition, a
    ''' Nothing value behaves as False, so If GOA_Allowed Then skips the branch both when the value
    ''' is False and when it was never set.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property GOA_Allowed() As System.Nullable(Of Boolean)
        Get
            Return Me._GOA_Allowed
        End Get
        Set
            Me.ReportPropertyChanging("GOA_Allowed")
            Me._GOA_Allowed = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("GOA_Allowed")
        End Set
    End Property
    Private _GOA_Allowed As System.Nullable(Of Boolean)

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property GOA_Message() As String
        Get
            Return Me._GOA_Message
        End Get
        Set
            Me.ReportPropertyChanging("GOA_Message")
            Me._GOA_Message = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("GOA_Message")
        End Set
    End Property
    Private _GOA_Message As String

    ''' <summary>
    ''' This member is set independently of GOA_Allowed; no setter derives one from the other.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property GOA_Requested() As System.Nullable(Of Boolean)
        Get
            Return Me._GOA_Requested
        End Get
        Set
            Me.ReportPropertyChanging("GOA_Requested")
            Me._GOA_Requested = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("GOA_Requested")
        End Set
    End Property
    Private _GOA_Requested As System.Nullable(Of Boolean)

    ''' <summary>
    ''' This is a Short rather than an enumeration, so the class gives no meaning to particular
    ''' numbers and accepts any value in range.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property GOA_Status() As System.Nullable(Of Short)
        Get
            Return Me._GOA_Status
        End Get
        Set
            Me.ReportPropertyChanging("GOA_Status")
            Me._GOA_Status = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("GOA_Status")
        End Set
    End Property
    Private _GOA_Status As System.Nullable(Of Short)

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property IncludedCoverage() As String
        Get
            Return Me._IncludedCoverage
        End Get
        Set
            Me.ReportPropertyChanging("IncludedCoverage")
            Me._IncludedCoverage = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("IncludedCoverage")
        End Set
    End Property
    Private _IncludedCoverage As String

    ''' <summary>
    ''' Despite the _ID suffix, this is a nullable String and not part of the entity key; DDCall_ID
    ''' is the only key member.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property Job_ID() As String
        Get
            Return Me._Job_ID
        End Get
        Set
            Me.ReportPropertyChanging("Job_ID")
            Me._Job_ID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Job_ID")
        End Set
    End Property
    Private _Job_ID As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property JobDesc() As String
        Get
            Return Me._JobDesc
        End Get
        Set
            Me.ReportPropertyChanging("JobDesc")
            Me._JobDesc = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("JobDesc")
        End Set
    End Property
    Private _JobDesc As String

    ''' <summary>
    ''' Short caps this value at 32767. Adding it to UnloadedMiles as Short values can exceed that:
    ''' for example, 20000 + 20000 gives 40000. Widening both to Integer first keeps the sum
    ''' representable.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property LoadedMiles() As System.Nullable(Of Short)
        Get
            Return Me._LoadedMiles
        End Get
        Set
            Me.ReportPropertyChanging("LoadedMiles")
            Me._LoadedMiles = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LoadedMiles")
        End Set
    End Property
    Private _LoadedMiles As System.Nullable(Of Short)

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property LocCode() As String
        Get
            Return Me._LocCode
        End Get
        Set
            Me.ReportPropertyChanging("LocCode")
            Me._LocCode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("LocCode")
        End Set
    End Property
    Private _LocCode As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property MaxETA() As System.Nullable(Of Short)
        Get
            Return Me._MaxETA
        End Get
        Set
            Me.ReportPropertyChanging("MaxETA")
            Me._MaxETA = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("MaxETA")
        End Set
    End Property
    Private _MaxETA As System.Nullable(Of Short)

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property MCKey() As String
        Get
            Return Me._MCKey
        End Get
        Set
            Me.ReportPropertyChanging("MCKey")
            Me._MCKey = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MCKey")
        End Set
    End Property
    Private _MCKey As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property MCRemarks() As String
        Get
            Return Me._MCRemarks
        End Get
        Set
            Me.ReportPropertyChanging("MCRemarks")
            Me._MCRemarks = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MCRemarks")
        End Set
    End Property
    Private _MCRemarks As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property MCResponseCode() As String
        Get
            Return Me._MCResponseCode
        End Get
        Set
            Me.ReportPropertyChanging("MCResponseCode")
            Me._MCResponseCode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MCResponseCode")
        End Set
    End Property
    Private _MCResponseCode As String

    ''' <summary>
    ''' The value is kept as a String rather than a Date, so it is stored exactly as received and is
    ''' neither parsed nor validated, unlike the Date-typed properties.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property MCTimeStamp() As String
        Get
            Return Me._MCTimeStamp
        End Get
        Set
            Me.ReportPropertyChanging("MCTimeStamp")
            Me._MCTimeStamp = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MCTimeStamp")
        End Set
    End Property
    Private _MCTimeStamp As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property MCTruckType() As String
        Get
            Return Me._MCTruckType
        End Get
        Set
            Me.ReportPropertyChanging("MCTruckType")
            Me._MCTruckType = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MCTruckType")
        End Set
    End Property
    Private _MCTruckType As String

    ''' <summary>
    ''' Storing this as a string keeps leading zeros, and the setter enforces no format.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property MemberNo() As String
        Get
            Return Me._MemberNo
        End Get
        Set
            Me.ReportPropertyChanging("MemberNo")
            Me._MemberNo = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MemberNo")
        End Set
    End Property
    Private _MemberNo As String

    ''' <summary>
    ''' MemLimit, MemMileLimit and OverMileageRate are stored as text, so a caller must parse them
    ''' before doing any arithmetic. Unlike EstPrice, they are not Decimal.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property MemLimit() As String
        Get
            Return Me._MemLimit
        End Get
        Set
            Me.ReportPropertyChanging("MemLimit")
            Me._MemLimit = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MemLimit")
        End Set
    End Property
    Private _MemLimit As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property MemMileLimit() As String
        Get
            Return Me._MemMileLimit
        End Get
        Set
            Me.ReportPropertyChanging("MemMileLimit")
            Me._MemMileLimit = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MemMileLimit")
        End Set
    End Property
    Private _MemMileLimit As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property MileMarker() As String
        Get
            Return Me._MileMarker
        End Get
        Set
            Me.ReportPropertyChanging("MileMarker")
            Me._MileMarker = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MileMarker")
        End Set
    End Property
    Private _MileMarker As String

    ''' <summary>
    ''' The count is held as a String, so any text is accepted, including values that are not
    ''' numbers.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property NoPersonsInCar() As String
        Get
            Return Me._NoPersonsInCar
        End Get
        Set
            Me.ReportPropertyChanging("NoPersonsInCar")
            Me._NoPersonsInCar = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("NoPersonsInCar")
        End Set
    End Property
    Private _NoPersonsInCar As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property OnOffRamp() As String
        Get
            Return Me._OnOffRamp
        End Get
        Set
            Me.ReportPropertyChanging("OnOffRamp")
            Me._OnOffRamp = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OnOffRamp")
        End Set
    End Property
    Private _OnOffRamp As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property OverMileageRate() As String
        Get
            Return Me._OverMileageRate
        End Get
        Set
            Me.ReportPropertyChanging("OverMileageRate")
            Me._OverMileageRate = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OverMileageRate")
        End Set
    End Property
    Private _OverMileageRate As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property OwnFirstName() As String
        Get
            Return Me._OwnFirstName
        End Get
        Set
            Me.ReportPropertyChanging("OwnFirstName")
            Me._OwnFirstName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OwnFirstName")
        End Set
    End Property
    Private _OwnFirstName As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property OwnLastName() As String
        Get
            Return Me._OwnLastName
        End Get
        Set
            Me.ReportPropertyChanging("OwnLastName")
            Me._OwnLastName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OwnLastName")
        End Set
    End Property
    Private _OwnLastName As String

    ''' <summary>
    ''' PrimaryTask and SecondaryTask are independent strings; setting one neither clears nor checks
    ''' the other.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property PrimaryTask() As String
        Get
            Return Me._PrimaryTask
        End Get
        Set
            Me.ReportPropertyChanging("PrimaryTask")
            Me._PrimaryTask = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PrimaryTask")
        End Set
    End Property
    Private _PrimaryTask As String

    ''' <summary>
    ''' Priority is free text. The Urgency property at the end of the class is a separate string,
    ''' and no setter keeps the two consistent.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property Priority() As String
        Get
            Return Me._Priority
        End Get
        Set
            Me.ReportPropertyChanging("Priority")
            Me._Priority = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Priority")
        End Set
    End Property
    Private _Priority As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property PurchOrd() As String
        Get
            Return Me._PurchOrd
        End Get
        Set
            Me.ReportPropertyChanging("PurchOrd")
            Me._PurchOrd = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PurchOrd")
        End Set
    End Property
    Private _PurchOrd As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property Reason() As String
        Get
            Return Me._Reason
        End Get
        Set
            Me.ReportPropertyChanging("Reason")
            Me._Reason = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Reason")
        End Set
    End Property
    Private _Reason As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property RejectDescription() As String
        Get
            Return Me._RejectDescription
        End Get
        Set
            Me.ReportPropertyChanging("RejectDescription")
            Me._RejectDescription = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RejectDescription")
        End Set
    End Property
    Private _RejectDescription As String

    ''' <summary>
    ''' This is a nullable Short like ETA; the class fixes no unit for it, and Nothing means unset.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property ReqAckTime() As System.Nullable(Of Short)
        Get
            Return Me._ReqAckTime
        End Get
        Set
            Me.ReportPropertyChanging("ReqAckTime")
            Me._ReqAckTime = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ReqAckTime")
        End Set
    End Property
    Private _ReqAckTime As System.Nullable(Of Short)

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property RequestSource() As String
        Get
            Return Me._RequestSource
        End Get
        Set
            Me.ReportPropertyChanging("RequestSource")
            Me._RequestSource = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RequestSource")
        End Set
    End Property
    Private _RequestSource As String

    ''' <summary>
    ''' This is another string-valued _ID that the model does not treat as part of the key.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property Response_ID() As String
        Get
            Return Me._Response_ID
        End Get
        Set
            Me.ReportPropertyChanging("Response_ID")
            Me._Response_ID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Response_ID")
        End Set
    End Property
    Private _Response_ID As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property RETRemarks() As String
        Get
            Return Me._RETRemarks
        End Get
        Set
            Me.ReportPropertyChanging("RETRemarks")
            Me._RETRemarks = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RETRemarks")
        End Set
    End Property
    Private _RETRemarks As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property SafeLoc() As String
        Get
            Return Me._SafeLoc
        End Get
        Set
            Me.ReportPropertyChanging("SafeLoc")
            Me._SafeLoc = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SafeLoc")
        End Set
    End Property
    Private _SafeLoc As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property SecondaryTask() As String
        Get
            Return Me._SecondaryTask
        End Get
        Set
            Me.ReportPropertyChanging("SecondaryTask")
            Me._SecondaryTask = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SecondaryTask")
        End Set
    End Property
    Private _SecondaryTask As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property ServProvRespCode() As String
        Get
            Return Me._ServProvRespCode
        End Get
        Set
            Me.ReportPropertyChanging("ServProvRespCode")
            Me._ServProvRespCode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ServProvRespCode")
        End Set
    End Property
    Private _ServProvRespCode As String

    ''' <summary>
    ''' Nullable(Of Byte) accepts 0 through 255. Converting 256 or a negative Integer into it throws
    ''' OverflowException before the setter runs.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property SourceType() As System.Nullable(Of Byte)
        Get
            Return Me._SourceType
        End Get
        Set
            Me.ReportPropertyChanging("SourceType")
            Me._SourceType = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SourceType")
        End Set
    End Property
    Private _SourceType As System.Nullable(Of Byte)

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property SPID() As String
        Get
            Return Me._SPID
        End Get
        Set
            Me.ReportPropertyChanging("SPID")
            Me._SPID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SPID")
        End Set
    End Property
    Private _SPID As String

    ''' <summary>
    ''' Tag and TagState are ordinary mapped columns, so changes to them are tracked and saved like
    ''' any other property.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property Tag() As String
        Get
            Return Me._Tag
        End Get
        Set
            Me.ReportPropertyChanging("Tag")
            Me._Tag = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Tag")
        End Set
    End Property
    Private _Tag As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property TagState() As String
        Get
            Return Me._TagState
        End Get
        Set
            Me.ReportPropertyChanging("TagState")
            Me._TagState = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("TagState")
        End Set
    End Property
    Private _TagState As String

    ''' <summary>
    ''' Despite its lowercase name, this member is mapped and serialized like every other property,
    ''' so values written here are tracked and saved.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property temp_id() As System.Nullable(Of Integer)
        Get
            Return Me._temp_id
        End Get
        Set
            Me.ReportPropertyChanging("temp_id")
            Me._temp_id = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("temp_id")
        End Set
    End Property
    Private _temp_id As System.Nullable(Of Integer)

    ''' <summary>
    ''' The value is text only and is not a TimeZoneInfo, and no Date property in this class is
    ''' converted with it.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property TimeZone() As String
        Get
            Return Me._TimeZone
        End Get
        Set
            Me.ReportPropertyChanging("TimeZone")
            Me._TimeZone = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("TimeZone")
        End Set
    End Property
    Private _TimeZone As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property UnloadedMiles() As System.Nullable(Of Short)
        Get
            Return Me._UnloadedMiles
        End Get
        Set
            Me.ReportPropertyChanging("UnloadedMiles")
            Me._UnloadedMiles = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UnloadedMiles")
        End Set
    End Property
    Private _UnloadedMiles As System.Nullable(Of Short)

    ''' <summary>
    ''' No association in this class refers to this member, and Nothing means no user was recorded.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property User_ID() As System.Nullable(Of Integer)
        Get
            Return Me._User_ID
        End Get
        Set
            Me.ReportPropertyChanging("User_ID")
            Me._User_ID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("User_ID")
        End Set
    End Property
    Private _User_ID As System.Nullable(Of Integer)

    ''' <summary>
    ''' The V-prefixed properties from VColor through VYear are mostly strings, with VNumAxels,
    ''' VOdometer and VYear as nullable numbers; none of them is required.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property VColor() As String
        Get
            Return Me._VColor
        End Get
        Set
            Me.ReportPropertyChanging("VColor")
            Me._VColor = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("VColor")
        End Set
    End Property
    Private _VColor As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property VDriveTrain() As String
        Get
            Return Me._VDriveTrain
        End Get
        Set
            Me.ReportPropertyChanging("VDriveTrain")
            Me._VDriveTrain = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("VDriveTrain")
        End Set
    End Property
    Private _VDriveTrain As String

    ''' <summary>
    ''' This sequence number is stored as a String, so comparisons are by text and "10" sorts before
    ''' "9" unless a caller parses the values first.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property VendorSequenceNbr() As String
        Get
            Return Me._VendorSequenceNbr
        End Get
        Set
            Me.ReportPropertyChanging("VendorSequenceNbr")
            Me._VendorSequenceNbr = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("VendorSequenceNbr")
        End Set
    End Property
    Private _VendorSequenceNbr As String

    ''' <summary>
    ''' VLength and VWeight are strings, so their units and formatting are whatever the caller
    ''' writes.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property VLength() As String
        Get
            Return Me._VLength
        End Get
        Set
            Me.ReportPropertyChanging("VLength")
            Me._VLength = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("VLength")
        End Set
    End Property
    Private _VLength As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property VMake() As String
        Get
            Return Me._VMake
        End Get
        Set
            Me.ReportPropertyChanging("VMake")
            Me._VMake = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("VMake")
        End Set
    End Property
    Private _VMake As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property VModel() As String
        Get
            Return Me._VModel
        End Get
        Set
            Me.ReportPropertyChanging("VModel")
            Me._VModel = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("VModel")
        End Set
    End Property
    Private _VModel As String

    ''' <summary>
    ''' Byte keeps this count between 0 and 255, and Nothing means the count is unknown.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property VNumAxels() As System.Nullable(Of Byte)
        Get
            Return Me._VNumAxels
        End Get
        Set
            Me.ReportPropertyChanging("VNumAxels")
            Me._VNumAxels = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("VNumAxels")
        End Set
    End Property
    Private _VNumAxels As System.Nullable(Of Byte)

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property VNumber() As String
        Get
            Return Me._VNumber
        End Get
        Set
            Me.ReportPropertyChanging("VNumber")
            Me._VNumber = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("VNumber")
        End Set
    End Property
    Private _VNumber As String

    ''' <summary>
    ''' Integer allows values up to 2147483647, far wider than the Short fields, and Nothing means
    ''' no reading was recorded.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property VOdometer() As System.Nullable(Of Integer)
        Get
            Return Me._VOdometer
        End Get
        Set
            Me.ReportPropertyChanging("VOdometer")
            Me._VOdometer = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("VOdometer")
        End Set
    End Property
    Private _VOdometer As System.Nullable(Of Integer)

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property VSerial() As String
        Get
            Return Me._VSerial
        End Get
        Set
            Me.ReportPropertyChanging("VSerial")
            Me._VSerial = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("VSerial")
        End Set
    End Property
    Private _VSerial As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property VStyle() As String
        Get
            Return Me._VStyle
        End Get
        Set
            Me.ReportPropertyChanging("VStyle")
            Me._VStyle = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("VStyle")
        End Set
    End Property
    Private _VStyle As String

    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property VWeight() As String
        Get
            Return Me._VWeight
        End Get
        Set
            Me.ReportPropertyChanging("VWeight")
            Me._VWeight = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("VWeight")
        End Set
    End Property
    Private _VWeight As String

    ''' <summary>
    ''' A four-digit year fits in a Short, and no range check rejects implausible values such as 0
    ''' or negative years.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property VYear() As System.Nullable(Of Short)
        Get
            Return Me._VYear
        End Get
        Set
            Me.ReportPropertyChanging("VYear")
            Me._VYear = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("VYear")
        End Set
    End Property
    Private _VYear As System.Nullable(Of Short)

    ''' <summary>
    ''' This member is declared after VYear, outside the alphabetical order of the others. Order has
    ''' no effect, because both the model mapping and serialization match by name.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property OwnerPhone() As String
        Get
            Return Me._OwnerPhone
        End Get
        Set
            Me.ReportPropertyChanging("OwnerPhone")
            Me._OwnerPhone = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OwnerPhone")
        End Set
    End Property
    Private _OwnerPhone As String

    ''' <summary>
    ''' This is another text-valued ETA, separate from DriverETA and from the Short-valued ETA and
    ''' MaxETA, and no conversion links them.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property PreferredETA() As String
        Get
            Return Me._PreferredETA
        End Get
        Set
            Me.ReportPropertyChanging("PreferredETA")
            Me._PreferredETA = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PreferredETA")
        End Set
    End Property
    Private _PreferredETA As String

    ''' <summary>
    ''' This is the last mapped property. Like Priority it is free text, and like every other
    ''' nullable string it accepts Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property Urgency() As String
        Get
            Return Me._Urgency
        End Get
        Set
            Me.ReportPropertyChanging("Urgency")
            Me._Urgency = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Urgency")
        End Set
    End Property
    ''' <summary>
    ''' Like the other backing fields, this one is written by its setter and restored directly under
    ''' binary serialization; its getter never changes it.
    ''' </summary>
    Private _Urgency As String

    #End Region
End Class
