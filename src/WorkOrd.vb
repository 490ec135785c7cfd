'''<summary>
''' No Metadata Documentation available.
'''</summary>
<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="DADB_0Model", Name:="WorkOrd"),
Global.System.Runtime.Serialization.DataContractAttribute([IsReference]:=True),
Global.System.Serializable()>
Public Class WorkOrd
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    '''<summary>
    ''' Create a new WorkOrd object.
    '''</summary>
    Public Shared Function CreateWorkOrd(company_ID As Integer, workOrd_id As Integer) As WorkOrd
        ' Builds a detached instance and fills only the two members whose model attributes say
        ' IsNullable:=False. Every other property keeps its type default, which is Nothing for
        ' each String and Nullable member, so saving the object unchanged sends NULL for all of
        ' those columns.
        Dim workOrd As New WorkOrd()
        ' Assigns through the property setter rather than the backing field, so both change
        ' notifications fire. On an object that no context tracks yet they have nothing to record,
        ' so the order of these two assignments makes no difference.
        workOrd.Company_ID = company_ID
        ' WorkOrd_id is the only member marked EntityKeyProperty, so it has to be set here, before
        ' the object is attached. Once a context tracks the object under a key, Entity Framework
        ' rejects a change to a key member.
        workOrd.WorkOrd_id = workOrd_id
        ' The returned object is not added to any context. A caller must add or attach it before
        ' SaveChanges can insert it.
        Return workOrd
    End Function
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Auction_ID As Global.System.Nullable(Of Integer)
        Get
            ' Reads the backing field with no notification, so a read never marks the entity
            ' modified. HasValue is False both when the column held NULL and when nothing has been
            ' assigned yet.
            Return _Auction_ID
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            ' Has to come before the field is written, because the change tracker takes the
            ' original value at this call. Moving it after the assignment would record the new
            ' value as the original. The string must match this property's name in the entity
            ' model, since the tracker looks the member up by it.
            ReportPropertyChanging("Auction_ID")
            ' For a Nullable(Of Integer), SetValidValue hands the value back unchanged. Nothing is
            ' accepted and stored with HasValue False, and no range or relationship check is made
            ' here.
            _Auction_ID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ' Runs after the write so the tracker can mark this property Modified and raise
            ' PropertyChanged. An EntityObject is not compared against a snapshot, so without this
            ' call an attached entity would keep the new value in memory while SaveChanges leaves
            ' the column untouched.
            ReportPropertyChanged("Auction_ID")
        End Set
    End Property
    ''' <summary>
    ''' Backing field. Assigning it directly skips both notifications, so the change stays invisible
    ''' to the context and to any bound listener.
    ''' </summary>
    Private _Auction_ID As Global.System.Nullable(Of Integer)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property CallTaker_ID As Global.System.Nullable(Of Integer)
        Get
            ' Visual Basic arithmetic on a Nullable value propagates Nothing. With CallTaker_ID
            ' unset, CallTaker_ID + 1 gives Nothing, not 1.
            Return _CallTaker_ID
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("CallTaker_ID")
            ' Stores 0 and Nothing as different values: 0 has HasValue True and is saved as a
            ' number, while Nothing is saved as NULL.
            _CallTaker_ID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CallTaker_ID")
        End Set
    End Property
    Private _CallTaker_ID As Global.System.Nullable(Of Integer)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(IsNullable:=False),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Company_ID As Integer
        Get
            ' Company_ID is a plain Integer, so an instance built with New and never assigned
            ' reads 0 here rather than Nothing. Nothing in this class rejects 0.
            Return _Company_ID
        End Get
        Set(value As Integer)
            ' Company_ID is not a key member, so unlike WorkOrd_id it may be changed while the
            ' entity is tracked, and the change is saved as an update of that column.
            ReportPropertyChanging("Company_ID")
            ' The Integer overload of SetValidValue returns its argument as is, so any Integer,
            ' including a negative one, is stored.
            _Company_ID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Company_ID")
        End Set
    End Property
    Private _Company_ID As Integer
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ContactName As String
        Get
            ' Returns the string as stored. Nothing and an empty string are distinct values here
            ' and correspond to NULL and to an empty column respectively.
            Return _ContactName
        End Get
        Set(value As String)
            ReportPropertyChanging("ContactName")
            ' The True argument declares the member nullable, so Nothing passes; with False,
            ' SetValidValue would throw a ConstraintException for Nothing. No length check happens
            ' here, so any column width limit can only surface when SaveChanges reaches the
            ' database.
            _ContactName = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ContactName")
        End Set
    End Property
    Private _ContactName As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ContactOther As String
        Get
            Return _ContactOther
        End Get
        Set(value As String)
            ' The setter makes no comparison with the current value, so assigning the same string
            ' again still fires both notifications for this property.
            ReportPropertyChanging("ContactOther")
            _ContactOther = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ContactOther")
        End Set
    End Property
    Private _ContactOther As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ContactPhone As String
        Get
            Return _ContactPhone
        End Get
        Set(value As String)
            ReportPropertyChanging("ContactPhone")
            ' The phone text is stored exactly as passed; no format, digit or length check is made
            ' anywhere in this class.
            _ContactPhone = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ContactPhone")
        End Set
    End Property
    Private _ContactPhone As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property DDCall_ID As Global.System.Nullable(Of Integer)
        Get
            Return _DDCall_ID
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("DDCall_ID")
            ' Assigning Nothing clears the value; for an attached entity the next SaveChanges
            ' writes NULL into this column.
            _DDCall_ID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DDCall_ID")
        End Set
    End Property
    Private _DDCall_ID As Global.System.Nullable(Of Integer)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property DisAddr As String
        Get
            ' DisAddr, DisCity, DisCounty, DisState and DisZip are independent strings. No code
            ' here keeps them consistent with each other or with DisLat and DisLong, so a caller
            ' changing one must update the others itself.
            Return _DisAddr
        End Get
        Set(value As String)
            ReportPropertyChanging("DisAddr")
            _DisAddr = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("DisAddr")
        End Set
    End Property
    Private _DisAddr As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property DisCity As String
        Get
            Return _DisCity
        End Get
        Set(value As String)
            ReportPropertyChanging("DisCity")
            ' Each string setter passes the same literal to both report calls. Renaming the
            ' property requires changing both literals and the model name together.
            _DisCity = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("DisCity")
        End Set
    End Property
    Private _DisCity As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property DisCounty As String
        Get
            Return _DisCounty
        End Get
        Set(value As String)
            ReportPropertyChanging("DisCounty")
            ' Casing and surrounding spaces are kept as given; SetValidValue does not trim or
            ' normalise strings.
            _DisCounty = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("DisCounty")
        End Set
    End Property
    Private _DisCounty As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property DisLat As Global.System.Nullable(Of Single)
        Get
            ' Single holds about seven significant decimal digits. Values read back here may
            ' differ slightly from the decimal text originally entered.
            Return _DisLat
        End Get
        Set(value As Global.System.Nullable(Of Single))
            ReportPropertyChanging("DisLat")
            ' Worked example: for a magnitude between 32 and 64, adjacent Single values are 2^-18
            ' apart, about 0.0000038. A value such as 40.1234567 is therefore kept only as the
            ' nearest multiple of that step.
            _DisLat = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DisLat")
        End Set
    End Property
    Private _DisLat As Global.System.Nullable(Of Single)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property DisLocName As String
        Get
            Return _DisLocName
        End Get
        Set(value As String)
            ReportPropertyChanging("DisLocName")
            ' Like every string member here, it is saved as given; an empty string is not turned
            ' into Nothing.
            _DisLocName = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("DisLocName")
        End Set
    End Property
    Private _DisLocName As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property DisLong As Global.System.Nullable(Of Single)
        Get
            ' Between 64 and 128 the step between Single values doubles to 2^-17, about 0.0000076.
            ' Larger magnitudes keep fewer fractional digits than values near 40.
            Return _DisLong
        End Get
        Set(value As Global.System.Nullable(Of Single))
            ReportPropertyChanging("DisLong")
            ' Nothing here means no value at all, which is distinct from 0.0; arithmetic with an
            ' unset value yields Nothing in Visual Basic.
            _DisLong = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DisLong")
        End Set
    End Property
    Private _DisLong As Global.System.Nullable(Of Single)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property DisState As String
        Get
            Return _DisState
        End Get
        Set(value As String)
            ReportPropertyChanging("DisState")
            _DisState = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("DisState")
        End Set
    End Property
    Private _DisState As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property DisZip As String
        Get
            ' Kept as a String, so leading zeros survive. Held as a number, text such as 01234
            ' would come back as 1234.
            Return _DisZip
        End Get
        Set(value As String)
            ReportPropertyChanging("DisZip")
            _DisZip = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("DisZip")
        End Set
    End Property
    Private _DisZip As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property DisZone As Global.System.Nullable(Of Integer)
        Get
            Return _DisZone
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("DisZone")
            ' Holds an Integer with no range check, so any value from Integer.MinValue to
            ' Integer.MaxValue, or Nothing, is stored.
            _DisZone = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DisZone")
        End Set
    End Property
    Private _DisZone As Global.System.Nullable(Of Integer)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Division_ID As Global.System.Nullable(Of Integer)
        Get
            Return _Division_ID
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("Division_ID")
            ' Only the number is stored; no navigation property or relationship is declared for it
            ' in this class, so nothing here checks that a matching row exists.
            _Division_ID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Division_ID")
        End Set
    End Property
    Private _Division_ID As Global.System.Nullable(Of Integer)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ForcedStatus As String
        Get
            Return _ForcedStatus
        End Get
        Set(value As String)
            ReportPropertyChanging("ForcedStatus")
            ' Any text, including Nothing, is accepted; this class keeps no list of allowed values
            ' for this member.
            _ForcedStatus = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ForcedStatus")
        End Set
    End Property
    Private _ForcedStatus As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property IsMobilePhone As Global.System.Nullable(Of Boolean)
        Get
            ' Three states: True, False and Nothing. A Visual Basic If on this value takes the
            ' Else branch for Nothing, so unset and False look alike unless HasValue is tested
            ' first.
            Return _IsMobilePhone
        End Get
        Set(value As Global.System.Nullable(Of Boolean))
            ReportPropertyChanging("IsMobilePhone")
            _IsMobilePhone = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IsMobilePhone")
        End Set
    End Property
    Private _IsMobilePhone As Global.System.Nullable(Of Boolean)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property LHAddress1 As String
        Get
            Return _LHAddress1
        End Get
        Set(value As String)
            ReportPropertyChanging("LHAddress1")
            ' LHAddress1 and LHAddress2 are saved as separate columns; the setters never join,
            ' trim or move text between them.
            _LHAddress1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("LHAddress1")
        End Set
    End Property
    Private _LHAddress1 As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property LHAddress2 As String
        Get
            Return _LHAddress2
        End Get
        Set(value As String)
            ReportPropertyChanging("LHAddress2")
            _LHAddress2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("LHAddress2")
        End Set
    End Property
    Private _LHAddress2 As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property LHCity As String
        Get
            Return _LHCity
        End Get
        Set(value As String)
            ReportPropertyChanging("LHCity")
            ' Changing this member while attached marks only this property Modified; the other LH
            ' members keep their tracked state.
            _LHCity = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("LHCity")
        End Set
    End Property
    Private _LHCity As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property LHName As String
        Get
            Return _LHName
        End Get
        Set(value As String)
            ReportPropertyChanging("LHName")
            ' Concurrent changes are not coordinated here; the last value assigned before
            ' SaveChanges is the one written.
            _LHName = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("LHName")
        End Set
    End Property
    Private _LHName As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property LHPhone As String
        Get
            Return _LHPhone
        End Get
        Set(value As String)
            ReportPropertyChanging("LHPhone")
            ' Phone text is not validated; spaces, dashes or letters are stored unchanged.
            _LHPhone = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("LHPhone")
        End Set
    End Property
    Private _LHPhone As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property LHState As String
        Get
            Return _LHState
        End Get
        Set(value As String)
            ReportPropertyChanging("LHState")
            _LHState = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("LHState")
        End Set
    End Property
    Private _LHState As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property LHZip As String
        Get
            Return _LHZip
        End Get
        Set(value As String)
            ReportPropertyChanging("LHZip")
            ' Kept as text, like DisZip, so leading zeros and any letters are preserved.
            _LHZip = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("LHZip")
        End Set
    End Property
    Private _LHZip As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property NextInvNo As Global.System.Nullable(Of Byte)
        Get
            ' Byte limits the value to 0 through 255, and HasValue False means no value has been
            ' stored.
            Return _NextInvNo
        End Get
        Set(value As Global.System.Nullable(Of Byte))
            ReportPropertyChanging("NextInvNo")
            ' Worked example: with NextInvNo at 255, storing NextInvNo + 1 needs a conversion of
            ' 256 to Byte, which throws OverflowException in Visual Basic before this setter is
            ' entered.
            _NextInvNo = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("NextInvNo")
        End Set
    End Property
    Private _NextInvNo As Global.System.Nullable(Of Byte)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property OwnerAddr1 As String
        Get
            Return _OwnerAddr1
        End Get
        Set(value As String)
            ReportPropertyChanging("OwnerAddr1")
            ' The Owner members mirror the LH members in shape but are separate columns; setting
            ' one group never copies values into the other.
            _OwnerAddr1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("OwnerAddr1")
        End Set
    End Property
    Private _OwnerAddr1 As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property OwnerAddr2 As String
        Get
            Return _OwnerAddr2
        End Get
        Set(value As String)
            ReportPropertyChanging("OwnerAddr2")
            _OwnerAddr2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("OwnerAddr2")
        End Set
    End Property
    Private _OwnerAddr2 As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property OwnerCity As String
        Get
            Return _OwnerCity
        End Get
        Set(value As String)
            ReportPropertyChanging("OwnerCity")
            ' No cross-check with OwnerState or OwnerZip is made; each Owner member is saved
            ' independently.
            _OwnerCity = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("OwnerCity")
        End Set
    End Property
    Private _OwnerCity As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property OwnerName As String
        Get
            Return _OwnerName
        End Get
        Set(value As String)
            ReportPropertyChanging("OwnerName")
            ' Nothing and an empty name are both accepted; the True flag on SetValidValue lets
            ' Nothing through without an exception.
            _OwnerName = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("OwnerName")
        End Set
    End Property
    Private _OwnerName As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property OwnerPhone As String
        Get
            Return _OwnerPhone
        End Get
        Set(value As String)
            ReportPropertyChanging("OwnerPhone")
            _OwnerPhone = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("OwnerPhone")
        End Set
    End Property
    Private _OwnerPhone As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property OwnerState As String
        Get
            Return _OwnerState
        End Get
        Set(value As String)
            ReportPropertyChanging("OwnerState")
            ' Stored without case folding, so two rows holding the same text in different casing
            ' remain different values in memory.
            _OwnerState = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("OwnerState")
        End Set
    End Property
    Private _OwnerState As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property OwnerZip As String
        Get
            Return _OwnerZip
        End Get
        Set(value As String)
            ReportPropertyChanging("OwnerZip")
            _OwnerZip = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("OwnerZip")
        End Set
    End Property
    Private _OwnerZip As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Police_hold As Global.System.Nullable(Of Boolean)
        Get
            ' Nothing is a third state next to True and False. In Visual Basic, Police_hold = True
            ' evaluates to Nothing when unset, and an If treats that as False.
            Return _Police_hold
        End Get
        Set(value As Global.System.Nullable(Of Boolean))
            ReportPropertyChanging("Police_hold")
            ' The Nullable(Of Boolean) overload returns the value unchanged, so all three states
            ' are stored as given.
            _Police_hold = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Police_hold")
        End Set
    End Property
    Private _Police_hold As Global.System.Nullable(Of Boolean)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Priority As Global.System.Nullable(Of Integer)
        Get
            ' Comparisons with Nothing yield Nothing in Visual Basic. With Priority unset,
            ' Priority > 2 is Nothing, and an If on it takes the Else branch.
            Return _Priority
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("Priority")
            ' No range is enforced; 0, negative and very large values are stored as passed.
            _Priority = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Priority")
        End Set
    End Property
    Private _Priority As Global.System.Nullable(Of Integer)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Reason As String
        Get
            Return _Reason
        End Get
        Set(value As String)
            ReportPropertyChanging("Reason")
            _Reason = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Reason")
        End Set
    End Property
    Private _Reason As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Ref_no As String
        Get
            Return _Ref_no
        End Get
        Set(value As String)
            ReportPropertyChanging("Ref_no")
            ' Accepted as free text with no uniqueness check in this class; two entities may hold
            ' the same value until the database says otherwise.
            _Ref_no = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Ref_no")
        End Set
    End Property
    Private _Ref_no As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ReleasedBy_ID As Global.System.Nullable(Of Integer)
        Get
            Return _ReleasedBy_ID
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("ReleasedBy_ID")
            ' Stored as a bare number; no reference to another entity is loaded or checked when it
            ' changes.
            _ReleasedBy_ID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ReleasedBy_ID")
        End Set
    End Property
    Private _ReleasedBy_ID As Global.System.Nullable(Of Integer)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ReleaseTime As Global.System.Nullable(Of Date)
        Get
            ' Returns the Date with whatever Kind it was stored with.
            Return _ReleaseTime
        End Get
        Set(value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("ReleaseTime")
            ' SetValidValue returns the Date as passed, keeping its Kind. No conversion between
            ' local and universal time happens here, so every caller must use the same convention.
            _ReleaseTime = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ReleaseTime")
        End Set
    End Property
    Private _ReleaseTime As Global.System.Nullable(Of Date)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Req_by As Global.System.Nullable(Of Integer)
        Get
            Return _Req_by
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("Req_by")
            ' Like the other Nullable(Of Integer) members, assigning Nothing is the only way to
            ' clear it; 0 is a stored value.
            _Req_by = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Req_by")
        End Set
    End Property
    Private _Req_by As Global.System.Nullable(Of Integer)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ReqTruckType As Global.System.Nullable(Of Integer)
        Get
            Return _ReqTruckType
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("ReqTruckType")
            ' No lookup against a list of allowed values happens here; any Integer is stored.
            _ReqTruckType = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ReqTruckType")
        End Set
    End Property
    Private _ReqTruckType As Global.System.Nullable(Of Integer)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property RequestSource As String
        Get
            Return _RequestSource
        End Get
        Set(value As String)
            ReportPropertyChanging("RequestSource")
            ' Free text; this class defines no fixed set of values.
            _RequestSource = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RequestSource")
        End Set
    End Property
    Private _RequestSource As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property SchedTime As Global.System.Nullable(Of Date)
        Get
            Return _SchedTime
        End Get
        Set(value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("SchedTime")
            ' Nothing in this class checks SchedTime against ReleaseTime or WRecTime, so any order
            ' of the three dates is stored as given.
            _SchedTime = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SchedTime")
        End Set
    End Property
    Private _SchedTime As Global.System.Nullable(Of Date)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Tag As String
        Get
            Return _Tag
        End Get
        Set(value As String)
            ReportPropertyChanging("Tag")
            ' Tag and TagState are separate strings; setting one leaves the other unchanged and
            ' unchecked.
            _Tag = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Tag")
        End Set
    End Property
    Private _Tag As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property TagState As String
        Get
            Return _TagState
        End Get
        Set(value As String)
            ReportPropertyChanging("TagState")
            ' Stored as passed, without trimming or case change.
            _TagState = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("TagState")
        End Set
    End Property
    Private _TagState As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property VColor As String
        Get
            Return _VColor
        End Get
        Set(value As String)
            ReportPropertyChanging("VColor")
            ' Free text with no fixed list of values.
            _VColor = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("VColor")
        End Set
    End Property
    Private _VColor As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property VehLookup_ID As Global.System.Nullable(Of Integer)
        Get
            Return _VehLookup_ID
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("VehLookup_ID")
            ' Only the number is kept; nothing here loads or verifies a related row.
            _VehLookup_ID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("VehLookup_ID")
        End Set
    End Property
    Private _VehLookup_ID As Global.System.Nullable(Of Integer)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property VkeyLoc As String
        Get
            Return _VkeyLoc
        End Get
        Set(value As String)
            ReportPropertyChanging("VkeyLoc")
            ' Like the other String members, Nothing passes because of the True argument to
            ' SetValidValue.
            _VkeyLoc = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("VkeyLoc")
        End Set
    End Property
    Private _VkeyLoc As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property VMake As String
        Get
            Return _VMake
        End Get
        Set(value As String)
            ReportPropertyChanging("VMake")
            ' VMake, VModel and VStyle are independent strings; nothing here keeps them consistent
            ' with each other or with VYear.
            _VMake = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("VMake")
        End Set
    End Property
    Private _VMake As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property VModel As String
        Get
            Return _VModel
        End Get
        Set(value As String)
            ReportPropertyChanging("VModel")
            ' A change marks only this property Modified on an attached entity.
            _VModel = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("VModel")
        End Set
    End Property
    Private _VModel As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property VNumber As String
        Get
            Return _VNumber
        End Get
        Set(value As String)
            ReportPropertyChanging("VNumber")
            ' Stored as text, so leading zeros and letters are preserved exactly.
            _VNumber = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("VNumber")
        End Set
    End Property
    Private _VNumber As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property VOdometer As String
        Get
            ' A String, not a number, so ordinal comparison of two readings orders "9" after "10";
            ' convert before comparing numerically.
            Return _VOdometer
        End Get
        Set(value As String)
            ReportPropertyChanging("VOdometer")
            ' No numeric parsing is attempted, so any text, including an empty string, is
            ' accepted.
            _VOdometer = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("VOdometer")
        End Set
    End Property
    Private _VOdometer As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property VSerial As String
        Get
            Return _VSerial
        End Get
        Set(value As String)
            ReportPropertyChanging("VSerial")
            ' Stored as passed; no length or character check is made here.
            _VSerial = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("VSerial")
        End Set
    End Property
    Private _VSerial As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property VStyle As String
        Get
            Return _VStyle
        End Get
        Set(value As String)
            ReportPropertyChanging("VStyle")
            ' Nothing is accepted and saved as NULL.
            _VStyle = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("VStyle")
        End Set
    End Property
    Private _VStyle As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property VYear As Global.System.Nullable(Of Integer)
        Get
            ' Returns Nothing when unset; VYear + 1 on an unset value is Nothing, not 1.
            Return _VYear
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("VYear")
            ' No range check: 0 or a five-digit value is stored as given.
            _VYear = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("VYear")
        End Set
    End Property
    Private _VYear As Global.System.Nullable(Of Integer)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property WOFlags As Global.System.Nullable(Of Integer)
        Get
            ' Visual Basic bitwise operations on a Nullable Integer propagate Nothing, so WOFlags
            ' And 4 is Nothing when unset; test HasValue before masking.
            Return _WOFlags
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("WOFlags")
            ' The whole Integer is replaced on each assignment; changing one bit means reading the
            ' current value, combining, and assigning the result.
            _WOFlags = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("WOFlags")
        End Set
    End Property
    Private _WOFlags As Global.System.Nullable(Of Integer)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Work_no As String
        Get
            Return _Work_no
        End Get
        Set(value As String)
            ReportPropertyChanging("Work_no")
            ' Free text with no uniqueness check in this class, separate from the Integer key
            ' WorkOrd_id.
            _Work_no = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Work_no")
        End Set
    End Property
    Private _Work_no As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property WorkOrd_id As Integer
        Get
            ' Returns 0 for an instance created with New and never assigned, because the key is a
            ' plain Integer.
            Return _WorkOrd_id
        End Get
        Set(value As Integer)
            ' For a tracked entity with a key, Entity Framework rejects a change to this key
            ' member at this call, before the field is written; set it only before attaching, as
            ' CreateWorkOrd does.
            ReportPropertyChanging("WorkOrd_id")
            ' The Integer overload returns its argument, so any Integer, including 0 or a negative
            ' value, is accepted while the object is detached.
            _WorkOrd_id = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("WorkOrd_id")
        End Set
    End Property
    ''' <summary>
    ''' Key backing field; writing it directly would let the key drift from the tracked entity
    ''' without any notification.
    ''' </summary>
    Private _WorkOrd_id As Integer
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property WorkOrdRem As String
        Get
            Return _WorkOrdRem
        End Get
        Set(value As String)
            ReportPropertyChanging("WorkOrdRem")
            ' Free text; Nothing and an empty string remain distinct.
            _WorkOrdRem = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("WorkOrdRem")
        End Set
    End Property
    Private _WorkOrdRem As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property WRecTime As Global.System.Nullable(Of Date)
        Get
            Return _WRecTime
        End Get
        Set(value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("WRecTime")
            ' The Date is kept with its Kind; no conversion between local and universal time is
            ' applied.
            _WRecTime = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("WRecTime")
        End Set
    End Property
    Private _WRecTime As Global.System.Nullable(Of Date)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property WUserBit As Global.System.Nullable(Of Boolean)
        Get
            ' Three states; an If on an unset value takes the Else branch, just as for False.
            Return _WUserBit
        End Get
        Set(value As Global.System.Nullable(Of Boolean))
            ReportPropertyChanging("WUserBit")
            _WUserBit = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("WUserBit")
        End Set
    End Property
    Private _WUserBit As Global.System.Nullable(Of Boolean)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property WUserChar1 As String
        Get
            Return _WUserChar1
        End Get
        Set(value As String)
            ReportPropertyChanging("WUserChar1")
            ' Free text, stored as given with Nothing allowed.
            _WUserChar1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("WUserChar1")
        End Set
    End Property
    Private _WUserChar1 As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property WUserChar2 As String
        Get
            Return _WUserChar2
        End Get
        Set(value As String)
            ReportPropertyChanging("WUserChar2")
            ' Independent of WUserChar1; neither setter reads or changes the other.
            _WUserChar2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("WUserChar2")
        End Set
    End Property
    Private _WUserChar2 As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property WUserDate As Global.System.Nullable(Of Date)
        Get
            Return _WUserDate
        End Get
        Set(value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("WUserDate")
            ' Stored as passed, with no range check against the other Date members.
            _WUserDate = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("WUserDate")
        End Set
    End Property
    Private _WUserDate As Global.System.Nullable(Of Date)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property WUserDict1 As Global.System.Nullable(Of Integer)
        Get
            Return _WUserDict1
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("WUserDict1")
            ' Stored as a bare Integer with no lookup; Nothing clears it.
            _WUserDict1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("WUserDict1")
        End Set
    End Property
    Private _WUserDict1 As Global.System.Nullable(Of Integer)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property WUserDict2 As Global.System.Nullable(Of Integer)
        Get
            Return _WUserDict2
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("WUserDict2")
            ' Independent of WUserDict1; each is saved as its own column.
            _WUserDict2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("WUserDict2")
        End Set
    End Property
    Private _WUserDict2 As Global.System.Nullable(Of Integer)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property WUserReal1 As Global.System.Nullable(Of Single)
        Get
            Return _WUserReal1
        End Get
        Set(value As Global.System.Nullable(Of Single))
            ReportPropertyChanging("WUserReal1")
            ' Single precision keeps about seven significant digits; 1234.5678 is stored as the
            ' nearest Single, which differs from it by less than 0.0001.
            _WUserReal1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("WUserReal1")
        End Set
    End Property
    Private _WUserReal1 As Global.System.Nullable(Of Single)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(),
    Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property WUserReal2 As Global.System.Nullable(Of Single)
        Get
            Return _WUserReal2
        End Get
        Set(value As Global.System.Nullable(Of Single))
            ReportPropertyChanging("WUserReal2")
            ' Nothing means no value, distinct from 0; arithmetic with it yields Nothing.
            _WUserReal2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("WUserReal2")
        End Set
    End Property
    ''' <summary>
    ''' Backing field; a direct write bypasses change tracking and PropertyChanged.
    ''' </summary>
    Private _WUserReal2 As Global.System.Nullable(Of Single)
End Class
