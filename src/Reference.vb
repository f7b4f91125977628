
''' <summary>
''' DebuggerStepThrough makes the debugger step over these accessors rather than into them.
''' Serializable also allows binary serialization alongside the SOAP serializer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleLinkedVehiclesByIdRecordSeq
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds whatever array was last assigned, starting as Nothing. The getter returns this same
    ''' reference, so the sequence never keeps a private copy of its items.
    ''' </summary>
    Private arrayField() As ArticleLinkedVehiclesByIdRecord
    
    ''' <summary>
    ''' Defaults to False and changes only through the empty setter. No code here derives it from
    ''' arrayField.
    ''' </summary>
    Private emptyField As Boolean
    
    ''' <summary>
    ''' With IsNullable, a Nothing array is written as an element flagged null instead of being
    ''' left out. The element name comes from the property name, so renaming the property
    ''' changes the message.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ArticleLinkedVehiclesByIdRecord()
        Get
            ' The stored reference is handed out as it is, so code that sorts or overwrites slots
            ' in the returned array changes this sequence for every other holder of it.
            Return Me.arrayField
        End Get
        Set
            ' Only the array reference is stored. Changing an element inside the array raises
            ' no event, so listeners hear about it only when a new array is assigned.
            Me.arrayField = value
            ' This string must equal the property name exactly, or bound screens miss the
            ' change with no error raised. The event fires on every assignment, even when the
            ' new value equals the old one. It also fires for each value the serializer sets
            ' while reading a response.
            Me.RaisePropertyChanged("array")
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing keeps empty in step with array. Empty can be True while array holds items, or
    ''' False while array is Nothing, so check array for Nothing before reading it. As a plain
    ''' Boolean it is always written, and it reads as False when the response leaves it out.
    ''' </summary>
    Public Property empty() As Boolean
        Get
            ' For example, assigning an array of length 0 leaves this at whatever it held before,
            ' which is False for a new instance.
            Return Me.emptyField
        End Get
        Set
            Me.emptyField = value
            Me.RaisePropertyChanged("empty")
        End Set
    End Property
    
    ''' <summary>
    ''' Each sequence instance has its own handler list. When a parent record swaps in a new
    ''' sequence object, handlers still attached to the old one keep listening to an object that is
    ''' no longer shown.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so a derived class can raise the event for members it adds. It must pass the
    ''' exact property name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so a record filled before any
        ' screen subscribes raises no visible event. Handlers run synchronously on the thread
        ' that ran the setter, so a value set off the UI thread notifies bound screens on that
        ' same thread.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One vehicle entry in ArticleLinkedVehiclesByIdRecordSeq.array. All four properties start as
''' Nothing and accept Nothing. With IsNullable, a property left at Nothing is written as a
''' null-flagged element, so a record with only carId set still sends all four elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleLinkedVehiclesByIdRecord
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' As a nullable Long, a null carId reads as Nothing rather than 0. Reading .Value while
    ''' HasValue is False throws InvalidOperationException.
    ''' </summary>
    Private carIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' manuDesc, modelDesc and carDesc are independent, and nothing trims, joins or checks them. A
    ''' label built from them must allow for any of the three being Nothing.
    ''' </summary>
    Private manuDescField As String
    
    Private modelDescField As String
    
    Private carDescField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carId() As System.Nullable(Of Long)
        Get
            ' Returning the Nullable unchanged keeps the missing case visible. Calling
            ' GetValueOrDefault on the result would turn a missing id into 0.
            Return Me.carIdField
        End Get
        Set
            Me.carIdField = value
            ' Assigning Nothing is accepted and raises the event like any other value. No range or
            ' sign check is made on the id.
            Me.RaisePropertyChanged("carId")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuDesc() As String
        Get
            Return Me.manuDescField
        End Get
        Set
            Me.manuDescField = value
            Me.RaisePropertyChanged("manuDesc")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property modelDesc() As String
        Get
            Return Me.modelDescField
        End Get
        Set
            Me.modelDescField = value
            Me.RaisePropertyChanged("modelDesc")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carDesc() As String
        Get
            Return Me.carDescField
        End Get
        Set
            Me.carDescField = value
            Me.RaisePropertyChanged("carDesc")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter in this class routes through here with its own literal name, so a property
    ''' added to the class needs its own call with a matching string before bound screens will see
    ''' it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One engine entry for ArticleLinkedMotorsByIdRecordSeq. Its ten properties are independent stored
''' values with no computed members. Each starts as Nothing and is written as a null-flagged element
''' when left that way.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleLinkedMotorsByIdRecord
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private assembledFromField As String
    
    ''' <summary>
    ''' assembledTo can be Nothing while assembledFrom holds text, or the reverse. Code comparing
    ''' the two must handle each side being missing on its own.
    ''' </summary>
    Private assembledToField As String
    
    ''' <summary>
    ''' Counts and sizes are nullable Integers with no range check, so 0 or a negative number passes
    ''' through unchanged and stays distinct from Nothing.
    ''' </summary>
    Private cylinderField As System.Nullable(Of Integer)
    
    Private cylinderCapacityField As System.Nullable(Of Integer)
    
    Private manuDescField As String
    
    ''' <summary>
    ''' manuId and manuDesc are set separately, so one can hold a value while the other is Nothing.
    ''' Nothing here looks one up from the other.
    ''' </summary>
    Private manuIdField As System.Nullable(Of Long)
    
    Private motorCodeField As String
    
    ''' <summary>
    ''' motorId is numeric and motorCode is text. They are stored apart, and nothing checks that
    ''' they describe the same motor.
    ''' </summary>
    Private motorIdField As System.Nullable(Of Long)
    
    Private powerHpField As System.Nullable(Of Integer)
    
    Private powerKwField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' assembledFrom and assembledTo are kept as text. Nothing here parses them or checks that
    ''' the start comes before the end.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property assembledFrom() As String
        Get
            Return Me.assembledFromField
        End Get
        Set
            Me.assembledFromField = value
            Me.RaisePropertyChanged("assembledFrom")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property assembledTo() As String
        Get
            Return Me.assembledToField
        End Get
        Set
            Me.assembledToField = value
            Me.RaisePropertyChanged("assembledTo")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property cylinder() As System.Nullable(Of Integer)
        Get
            ' Returns Nothing when the response had no value, and arithmetic on it with VB's
            ' lifted nullable operators then gives Nothing rather than 0.
            Return Me.cylinderField
        End Get
        Set
            Me.cylinderField = value
            Me.RaisePropertyChanged("cylinder")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property cylinderCapacity() As System.Nullable(Of Integer)
        Get
            Return Me.cylinderCapacityField
        End Get
        Set
            Me.cylinderCapacityField = value
            ' cylinderCapacity is never recalculated from cylinder, so setting one leaves the
            ' other as it was.
            Me.RaisePropertyChanged("cylinderCapacity")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuDesc() As String
        Get
            Return Me.manuDescField
        End Get
        Set
            Me.manuDescField = value
            Me.RaisePropertyChanged("manuDesc")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuId() As System.Nullable(Of Long)
        Get
            Return Me.manuIdField
        End Get
        Set
            Me.manuIdField = value
            Me.RaisePropertyChanged("manuId")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorCode() As String
        Get
            Return Me.motorCodeField
        End Get
        Set
            Me.motorCodeField = value
            Me.RaisePropertyChanged("motorCode")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorId() As System.Nullable(Of Long)
        Get
            Return Me.motorIdField
        End Get
        Set
            Me.motorIdField = value
            Me.RaisePropertyChanged("motorId")
        End Set
    End Property
    
    ''' <summary>
    ''' powerHp and powerKw are stored separately. Setting one leaves the other untouched, so
    ''' keeping them consistent falls to whoever sets them.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerHp() As System.Nullable(Of Integer)
        Get
            Return Me.powerHpField
        End Get
        Set
            ' For example, a response carrying powerKw 100 and no powerHp element leaves powerHp
            ' at Nothing. No conversion fills it in from powerKw.
            Me.powerHpField = value
            Me.RaisePropertyChanged("powerHp")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerKw() As System.Nullable(Of Integer)
        Get
            Return Me.powerKwField
        End Get
        Set
            ' Setting powerKw raises only the powerKw event. A screen showing powerHp gets no
            ' notice, since that value does not change.
            Me.powerKwField = value
            Me.RaisePropertyChanged("powerKw")
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners subscribe per instance, so a handler attached to one motor record hears nothing
    ''' from the other records in the same array.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Builds a new PropertyChangedEventArgs on each call. Listeners read PropertyName from it to
    ''' tell which of the ten properties changed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Wrapper for a list of ArticleLinkedMotorsByIdRecord, reached through linkedMotors on
''' ArticleLinkedAllLinkingTargetsByIds2Record. It has the same array and empty pair as the other
''' sequence types, with no link between the two values.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleLinkedMotorsByIdRecordSeq
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Starts as Nothing, and For Each over a Nothing array throws NullReferenceException, so test
    ''' it before looping.
    ''' </summary>
    Private arrayField() As ArticleLinkedMotorsByIdRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ArticleLinkedMotorsByIdRecord()
        Get
            ' Hands out the stored array itself. Its Length is the item count, and nothing here
            ' compares that count with empty.
            Return Me.arrayField
        End Get
        Set
            Me.arrayField = value
            Me.RaisePropertyChanged("array")
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike array, this member has no SoapElement attribute, so the serializer maps it by name
    ''' with default settings.
    ''' </summary>
    Public Property empty() As Boolean
        Get
            Return Me.emptyField
        End Get
        Set
            Me.emptyField = value
            Me.RaisePropertyChanged("empty")
        End Set
    End Property
    
    ''' <summary>
    ''' Handlers here fire only for changes to array and empty on this wrapper. Changes to any
    ''' ArticleLinkedMotorsByIdRecord inside it come from that record's own event.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The name passed is one of the two literals in the setters above, array or empty.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The SoapType namespace of this pair differs from that of the article sequences, so the encoded
''' type name is qualified differently. Moving the class to another namespace changes the XML the
''' service must accept.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleByIdRecordSeq
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Starts as Nothing. Each element is an AxleByIdRecord whose own fields may all be Nothing, so
    ''' a non-empty array does not guarantee usable values.
    ''' </summary>
    Private arrayField() As AxleByIdRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As AxleByIdRecord()
        Get
            Return Me.arrayField
        End Get
        Set
            Me.arrayField = value
            ' The setter accepts an array whose slots are Nothing, so each element must be checked
            ' before its fields are read.
            Me.RaisePropertyChanged("array")
        End Set
    End Property
    
    Public Property empty() As Boolean
        Get
            Return Me.emptyField
        End Get
        Set
            Me.emptyField = value
            Me.RaisePropertyChanged("empty")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One axle entry with twelve nullable or text properties. None is computed, and the serializer
''' fills them one by one through their setters.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleByIdRecord
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private axleDescriptionField As String
    
    Private axleIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' axleLoadFrom and axleLoadUpto are separate nullable Integers with no check that From is at
    ''' most Upto. For example, From 8000 with Upto Nothing is stored and sent as given.
    ''' </summary>
    Private axleLoadFromField As System.Nullable(Of Integer)
    
    Private axleLoadUptoField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' axleTypeId is only a number here. Nothing maps it to a name or checks it against known
    ''' types.
    ''' </summary>
    Private axleTypeIdField As System.Nullable(Of Long)
    
    Private manuIdField As System.Nullable(Of Long)
    
    Private manuNameField As String
    
    ''' <summary>
    ''' manuShortName is not derived from manuName, and either can be Nothing while the other holds
    ''' text.
    ''' </summary>
    Private manuShortNameField As String
    
    ''' <summary>
    ''' modelId and modelName also stand alone. Nothing checks that they belong together or to
    ''' manuId.
    ''' </summary>
    Private modelIdField As System.Nullable(Of Long)
    
    Private modelNameField As String
    
    ''' <summary>
    ''' The construction years are nullable Integers, not dates. No order check is made, and Nothing
    ''' stays distinct from 0, so a missing end year is not read as year 0.
    ''' </summary>
    Private yearOfConstrFromField As System.Nullable(Of Integer)
    
    Private yearOfConstrToField As System.Nullable(Of Integer)
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleDescription() As String
        Get
            Return Me.axleDescriptionField
        End Get
        Set
            Me.axleDescriptionField = value
            Me.RaisePropertyChanged("axleDescription")
        End Set
    End Property
    
    ''' <summary>
    ''' Ids here are nullable, unlike the Long ids on the linking record, so an axle can arrive
    ''' without its own id. Check HasValue before using it as a key.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleId() As System.Nullable(Of Long)
        Get
            Return Me.axleIdField
        End Get
        Set
            Me.axleIdField = value
            Me.RaisePropertyChanged("axleId")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleLoadFrom() As System.Nullable(Of Integer)
        Get
            ' Returns Nothing when the service sent null. A comparison such as axleLoadFrom > 5000
            ' then yields Nothing in VB, and an If test treats that as False.
            Return Me.axleLoadFromField
        End Get
        Set
            Me.axleLoadFromField = value
            Me.RaisePropertyChanged("axleLoadFrom")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleLoadUpto() As System.Nullable(Of Integer)
        Get
            Return Me.axleLoadUptoField
        End Get
        Set
            Me.axleLoadUptoField = value
            Me.RaisePropertyChanged("axleLoadUpto")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleTypeId() As System.Nullable(Of Long)
        Get
            Return Me.axleTypeIdField
        End Get
        Set
            Me.axleTypeIdField = value
            Me.RaisePropertyChanged("axleTypeId")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuId() As System.Nullable(Of Long)
        Get
            Return Me.manuIdField
        End Get
        Set
            Me.manuIdField = value
            Me.RaisePropertyChanged("manuId")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuName() As String
        Get
            Return Me.manuNameField
        End Get
        Set
            Me.manuNameField = value
            Me.RaisePropertyChanged("manuName")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuShortName() As String
        Get
            Return Me.manuShortNameField
        End Get
        Set
            Me.manuShortNameField = value
            Me.RaisePropertyChanged("manuShortName")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property modelId() As System.Nullable(Of Long)
        Get
            Return Me.modelIdField
        End Get
        Set
            Me.modelIdField = value
            Me.RaisePropertyChanged("modelId")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property modelName() As String
        Get
            Return Me.modelNameField
        End Get
        Set
            Me.modelNameField = value
            Me.RaisePropertyChanged("modelName")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property yearOfConstrFrom() As System.Nullable(Of Integer)
        Get
            Return Me.yearOfConstrFromField
        End Get
        Set
            Me.yearOfConstrFromField = value
            Me.RaisePropertyChanged("yearOfConstrFrom")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property yearOfConstrTo() As System.Nullable(Of Integer)
        Get
            ' yearOfConstrTo.GetValueOrDefault() would give 0 for a missing year, so use HasValue
            ' when a missing end must be told apart from a real value.
            Return Me.yearOfConstrToField
        End Get
        Set
            Me.yearOfConstrToField = value
            Me.RaisePropertyChanged("yearOfConstrTo")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Runs synchronously once per setter call. If a handler is already attached, filling all
    ''' twelve properties from one response record raises twelve events.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One attribute entry of the article. attrValue is text, and attrType and attrUnit are separate
''' text values. Nothing here converts attrValue according to attrType, so callers parse it
''' themselves.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ImmediateAttributsLinkedElementsRecord
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' attrBlockNo is a nullable Long. Records that share a value are not grouped here, and Nothing
    ''' marks a record with no block number.
    ''' </summary>
    Private attrBlockNoField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' attrId may be Nothing, and nothing stops two records in one sequence from carrying the same
    ''' id.
    ''' </summary>
    Private attrIdField As System.Nullable(Of Long)
    
    Private attrIsConditionalField As System.Nullable(Of Boolean)
    
    Private attrIsIntervalField As System.Nullable(Of Boolean)
    
    Private attrNameField As String
    
    ''' <summary>
    ''' attrShortName and attrName are stored separately, and neither is filled from the other.
    ''' </summary>
    Private attrShortNameField As String
    
    Private attrSuccessorIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' attrType, attrUnit and attrValue are three independent strings, so a value can arrive
    ''' without a unit or type and is kept as received.
    ''' </summary>
    Private attrTypeField As String
    
    Private attrUnitField As String
    
    Private attrValueField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrBlockNo() As System.Nullable(Of Long)
        Get
            Return Me.attrBlockNoField
        End Get
        Set
            Me.attrBlockNoField = value
            Me.RaisePropertyChanged("attrBlockNo")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrId() As System.Nullable(Of Long)
        Get
            Return Me.attrIdField
        End Get
        Set
            Me.attrIdField = value
            Me.RaisePropertyChanged("attrId")
        End Set
    End Property
    
    ''' <summary>
    ''' This has three states: True, False, or no value when the service sent null. Treating a
    ''' missing value as False is the caller's choice, not something done here.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrIsConditional() As System.Nullable(Of Boolean)
        Get
            Return Me.attrIsConditionalField
        End Get
        Set
            Me.attrIsConditionalField = value
            Me.RaisePropertyChanged("attrIsConditional")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrIsInterval() As System.Nullable(Of Boolean)
        Get
            ' In a VB If test, Nothing here counts as False, while reading .Value on it throws.
            ' Use HasValue to tell a missing flag from an explicit False.
            Return Me.attrIsIntervalField
        End Get
        Set
            Me.attrIsIntervalField = value
            Me.RaisePropertyChanged("attrIsInterval")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrName() As String
        Get
            Return Me.attrNameField
        End Get
        Set
            Me.attrNameField = value
            Me.RaisePropertyChanged("attrName")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrShortName() As String
        Get
            Return Me.attrShortNameField
        End Get
        Set
            Me.attrShortNameField = value
            Me.RaisePropertyChanged("attrShortName")
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing here follows this id or checks that it names another record in the same
    ''' sequence.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrSuccessorId() As System.Nullable(Of Long)
        Get
            ' Returned as stored, so a successor id equal to this record's own attrId is kept as
            ' it is.
            Return Me.attrSuccessorIdField
        End Get
        Set
            Me.attrSuccessorIdField = value
            Me.RaisePropertyChanged("attrSuccessorId")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrType() As String
        Get
            Return Me.attrTypeField
        End Get
        Set
            Me.attrTypeField = value
            Me.RaisePropertyChanged("attrType")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrUnit() As String
        Get
            Return Me.attrUnitField
        End Get
        Set
            Me.attrUnitField = value
            Me.RaisePropertyChanged("attrUnit")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrValue() As String
        Get
            Return Me.attrValueField
        End Get
        Set
            Me.attrValueField = value
            Me.RaisePropertyChanged("attrValue")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Listeners receive this record as the sender, so one handler shared by all records in the
        ' array can tell which attribute changed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Wraps the article's attributes. The order of the array is kept as received, and nothing here
''' sorts or groups it by attrBlockNo.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ImmediateAttributsLinkedElementsRecordSeq
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Starts as Nothing. Each entry is an ImmediateAttributsLinkedElementsRecord, and entries with
    ''' the same attrBlockNo may sit far apart in this array.
    ''' </summary>
    Private arrayField() As ImmediateAttributsLinkedElementsRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ImmediateAttributsLinkedElementsRecord()
        Get
            Return Me.arrayField
        End Get
        Set
            Me.arrayField = value
            Me.RaisePropertyChanged("array")
        End Set
    End Property
    
    Public Property empty() As Boolean
        Get
            Return Me.emptyField
        End Get
        Set
            Me.emptyField = value
            Me.RaisePropertyChanged("empty")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Top-level record joining one article link to one linking target, with five child sequences of
''' different types. Reaching a vehicle takes three steps: linkedVehicles, then its array, then an
''' element, and each step can be Nothing. For example, a record whose linkedVehicles holds an array
''' of two and whose linkedMotors is Nothing yields two vehicles and no motors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleLinkedAllLinkingTargetsByIds2Record
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Defaults to 0. The setter takes any Long, including 0 or a negative value, without a check.
    ''' </summary>
    Private articleLinkIdField As Long
    
    ''' <summary>
    ''' Each child sequence field starts as Nothing and stays so until the serializer or a caller
    ''' assigns one. The parent never creates a sequence itself.
    ''' </summary>
    Private linkedArticleImmediateAttributsField As ImmediateAttributsLinkedElementsRecordSeq
    
    Private linkedAxlesField As AxleByIdRecordSeq
    
    ''' <summary>
    ''' linkedMarks uses MarkByIdRecordSeq, whose SoapType namespace differs from the article
    ''' sequences. Its items carry only markId and markName.
    ''' </summary>
    Private linkedMarksField As MarkByIdRecordSeq
    
    Private linkedMotorsField As ArticleLinkedMotorsByIdRecordSeq
    
    Private linkedVehiclesField As ArticleLinkedVehiclesByIdRecordSeq
    
    Private linkingTargetIdField As Long
    
    ''' <summary>
    ''' articleLinkId and linkingTargetId are plain Long values. A missing element reads as 0
    ''' rather than Nothing, and that cannot be told apart from a real 0 sent by the service.
    ''' Without IsNullable they are also always written.
    ''' </summary>
    Public Property articleLinkId() As Long
        Get
            Return Me.articleLinkIdField
        End Get
        Set
            Me.articleLinkIdField = value
            Me.RaisePropertyChanged("articleLinkId")
        End Set
    End Property
    
    ''' <summary>
    ''' An event here means the whole sequence object was replaced. Changes inside the sequence,
    ''' such as a new array or empty value, raise events on the sequence itself. A screen bound
    ''' only to this record will not see them.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property linkedArticleImmediateAttributs() As ImmediateAttributsLinkedElementsRecordSeq
        Get
            Return Me.linkedArticleImmediateAttributsField
        End Get
        Set
            ' Assigning Nothing removes the whole sequence, so readers must check this property
            ' before touching its array.
            Me.linkedArticleImmediateAttributsField = value
            Me.RaisePropertyChanged("linkedArticleImmediateAttributs")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property linkedAxles() As AxleByIdRecordSeq
        Get
            ' Returns the axle sequence, which is Nothing when none was set. linkedAxles.array can
            ' still be Nothing even when this is not.
            Return Me.linkedAxlesField
        End Get
        Set
            Me.linkedAxlesField = value
            Me.RaisePropertyChanged("linkedAxles")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property linkedMarks() As MarkByIdRecordSeq
        Get
            Return Me.linkedMarksField
        End Get
        Set
            Me.linkedMarksField = value
            Me.RaisePropertyChanged("linkedMarks")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property linkedMotors() As ArticleLinkedMotorsByIdRecordSeq
        Get
            Return Me.linkedMotorsField
        End Get
        Set
            Me.linkedMotorsField = value
            Me.RaisePropertyChanged("linkedMotors")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property linkedVehicles() As ArticleLinkedVehiclesByIdRecordSeq
        Get
            Return Me.linkedVehiclesField
        End Get
        Set
            ' Replacing the sequence does not move handlers from the old object to the new one. A
            ' listener that wants changes to the items must reattach after this event.
            Me.linkedVehiclesField = value
            Me.RaisePropertyChanged("linkedVehicles")
        End Set
    End Property
    
    Public Property linkingTargetId() As Long
        Get
            Return Me.linkingTargetIdField
        End Get
        Set
            Me.linkingTargetIdField = value
            ' Fires after the value is stored, so a handler that reads linkingTargetId sees the
            ' new value.
            Me.RaisePropertyChanged("linkingTargetId")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Wrapper for MarkByIdRecord items, shaped like the other sequence types, with array and empty set
''' independently. It is reached through linkedMarks.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MarkByIdRecordSeq
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Starts as Nothing. A present but zero-length array and a Nothing array are different states,
    ''' and empty need not reflect either one.
    ''' </summary>
    Private arrayField() As MarkByIdRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As MarkByIdRecord()
        Get
            Return Me.arrayField
        End Get
        Set
            Me.arrayField = value
            ' Raises the event with the name array, the same literal the other sequence types use,
            ' so one handler can serve all of them.
            Me.RaisePropertyChanged("array")
        End Set
    End Property
    
    Public Property empty() As Boolean
        Get
            Return Me.emptyField
        End Get
        Set
            Me.emptyField = value
            Me.RaisePropertyChanged("empty")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The smallest record here, with a nullable id and a text name that are set and checked
''' independently of each other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MarkByIdRecord
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' markId may be Nothing even when markName has text, so code keyed on markId must skip or
    ''' handle such entries.
    ''' </summary>
    Private markIdField As System.Nullable(Of Long)
    
    Private markNameField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property markId() As System.Nullable(Of Long)
        Get
            Return Me.markIdField
        End Get
        Set
            Me.markIdField = value
            Me.RaisePropertyChanged("markId")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property markName() As String
        Get
            Return Me.markNameField
        End Get
        Set
            Me.markNameField = value
            Me.RaisePropertyChanged("markName")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' As in every record here, the sender passed is the record itself, and the argument carries
    ''' only the property name, not the old or new value.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
