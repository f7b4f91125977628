' Defines the SOAP-encoded records for vehicle lookup results. Each class stores its values in
' private fields and exposes them through properties whose setters store the value and then raise
' PropertyChanged with the property's name. Single entries (cabs, axles, wheelbases, motor codes,
' secondary types) are wrapped in Seq classes that pair an array with an empty flag.
' VehicleByIds2Record gathers those wrappers, three detail records and a car id into one result.
' Data normally enters through the XML serializer, which assigns the public properties and so runs
' each setter's notification. Instances share no state, and the only order that matters is that a
' value is assigned before it is read.
Imports System.ComponentModel
Imports System.Xml.Serialization


''' <summary>
''' Holds the technical description of one vehicle type as flat, optional values: text for names and
''' classifications, and Nullable(Of Integer) for counts, sizes, power figures and years. The
''' SoapType attribute ties the class to a fixed XML namespace, and the XML type name follows the
''' class name. Renaming the class or changing that namespace therefore stops it from matching
''' incoming messages.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleDetailsRecord
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every property in this class carries IsNullable, so serializing Nothing writes a nil element
    ''' instead of dropping the element. Text is stored as received, and nothing trims or validates
    ''' it.
    ''' </summary>
    Private brakeSystemField As String
    
    Private constructionTypeField As String
    
    ''' <summary>
    ''' Nullable, so a missing count stays Nothing and can be told apart from a real 0. Test
    ''' HasValue before reading Value, because Value throws when it holds Nothing.
    ''' </summary>
    Private cylinderField As System.Nullable(Of Integer)
    
    Private cylinderCapacityCcmField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Holds whole numbers only. During deserialization the element text must parse as an integer,
    ''' so a value written with a fraction, such as 1.6, fails to load.
    ''' </summary>
    Private cylinderCapacityLiterField As System.Nullable(Of Integer)
    
    Private fuelTypeField As String
    
    Private fuelTypeProcessField As String
    
    Private impulsionTypeField As String
    
    ''' <summary>
    ''' VehicleByIdRecord has a field with the same name, but the two are separate storage and
    ''' nothing keeps them in step.
    ''' </summary>
    Private manuNameField As String
    
    Private modelNameField As String
    
    Private motorTypeField As String
    
    ''' <summary>
    ''' The two power values are stored separately. Setting one never recomputes or notifies the
    ''' other.
    ''' </summary>
    Private powerHPField As System.Nullable(Of Integer)
    
    Private powerKWField As System.Nullable(Of Integer)
    
    Private typeNameField As String
    
    Private typeNumberField As System.Nullable(Of Integer)
    
    Private valvesField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' The From and To years are independent. Either may be Nothing and nothing checks their order,
    ''' so a range of 2005 to 1999 is stored exactly as given.
    ''' </summary>
    Private yearOfConstructionFromField As System.Nullable(Of Integer)
    
    Private yearOfConstructionToField As System.Nullable(Of Integer)
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brakeSystem() As String
        Get
            ' Returns the stored reference directly. A Nothing value reaches the caller unchanged,
            ' with no fallback text.
            Return Me.brakeSystemField
        End Get
        Set
            ' The field is written before the event is raised, so a handler that reads brakeSystem
            ' inside PropertyChanged already sees the new value.
            Me.brakeSystemField = value
            ' This string must match the property name exactly, because listeners compare names.
            ' If the property is renamed without changing this literal, listeners wait for a name
            ' that is never raised.
            Me.RaisePropertyChanged("brakeSystem")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property constructionType() As String
        Get
            Return Me.constructionTypeField
        End Get
        Set
            Me.constructionTypeField = value
            Me.RaisePropertyChanged("constructionType")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property cylinder() As System.Nullable(Of Integer)
        Get
            Return Me.cylinderField
        End Get
        Set
            Me.cylinderField = value
            ' No equality check comes before the raise. Assigning 4 when the value is already 4
            ' still sends a second cylinder notification.
            Me.RaisePropertyChanged("cylinder")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property cylinderCapacityCcm() As System.Nullable(Of Integer)
        Get
            Return Me.cylinderCapacityCcmField
        End Get
        Set
            Me.cylinderCapacityCcmField = value
            ' Assigning Nothing raises the event as well, so listeners must handle a cleared value
            ' as well as a new one.
            Me.RaisePropertyChanged("cylinderCapacityCcm")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property cylinderCapacityLiter() As System.Nullable(Of Integer)
        Get
            Return Me.cylinderCapacityLiterField
        End Get
        Set
            Me.cylinderCapacityLiterField = value
            ' Nothing links this value to cylinderCapacityCcm. Assigning 1600 there leaves this
            ' property unchanged and notifies only under the other name.
            Me.RaisePropertyChanged("cylinderCapacityLiter")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property fuelType() As String
        Get
            Return Me.fuelTypeField
        End Get
        Set
            Me.fuelTypeField = value
            ' Any string is accepted, including an empty one. This class holds no list of allowed
            ' fuel values.
            Me.RaisePropertyChanged("fuelType")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property fuelTypeProcess() As String
        Get
            Return Me.fuelTypeProcessField
        End Get
        Set
            Me.fuelTypeProcessField = value
            Me.RaisePropertyChanged("fuelTypeProcess")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property impulsionType() As String
        Get
            Return Me.impulsionTypeField
        End Get
        Set
            Me.impulsionTypeField = value
            Me.RaisePropertyChanged("impulsionType")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorType() As String
        Get
            Return Me.motorTypeField
        End Get
        Set
            Me.motorTypeField = value
            Me.RaisePropertyChanged("motorType")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerHP() As System.Nullable(Of Integer)
        Get
            Return Me.powerHPField
        End Get
        Set
            Me.powerHPField = value
            Me.RaisePropertyChanged("powerHP")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerKW() As System.Nullable(Of Integer)
        Get
            Return Me.powerKWField
        End Get
        Set
            Me.powerKWField = value
            Me.RaisePropertyChanged("powerKW")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property typeName() As String
        Get
            Return Me.typeNameField
        End Get
        Set
            Me.typeNameField = value
            Me.RaisePropertyChanged("typeName")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property typeNumber() As System.Nullable(Of Integer)
        Get
            Return Me.typeNumberField
        End Get
        Set
            Me.typeNumberField = value
            Me.RaisePropertyChanged("typeNumber")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property valves() As System.Nullable(Of Integer)
        Get
            Return Me.valvesField
        End Get
        Set
            Me.valvesField = value
            Me.RaisePropertyChanged("valves")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property yearOfConstructionFrom() As System.Nullable(Of Integer)
        Get
            Return Me.yearOfConstructionFromField
        End Get
        Set
            Me.yearOfConstructionFromField = value
            ' Each year notifies under its own name. A listener that needs the whole range must
            ' watch both names, or re-read both years on either event.
            Me.RaisePropertyChanged("yearOfConstructionFrom")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property yearOfConstructionTo() As System.Nullable(Of Integer)
        Get
            Return Me.yearOfConstructionToField
        End Get
        Set
            Me.yearOfConstructionToField = value
            Me.RaisePropertyChanged("yearOfConstructionTo")
        End Set
    End Property
    
    ''' <summary>
    ''' When nothing is subscribed, RaiseEvent does nothing, so the setters need no null check
    ''' before raising.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so a derived class can announce changes to values of its own. Each record here
    ''' has its own copy of this helper, because the classes share no base type beyond Object.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Handlers run synchronously on the setter's thread. If one throws, the exception escapes
        ' the setter after the field has already changed, and the remaining handlers do not run.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CabsByCarIdRecord
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The record's only value. A nil element gives Nothing while an empty element gives an empty
    ''' string, so callers must test for both.
    ''' </summary>
    Private cabNameField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property cabName() As String
        Get
            Return Me.cabNameField
        End Get
        Set
            ' Uses the same store-then-notify order as the other records, so handlers see the name
            ' just assigned.
            Me.cabNameField = value
            Me.RaisePropertyChanged("cabName")
        End Set
    End Property
    
    ''' <summary>
    ''' Each cab entry has its own event. Listeners on the sequence wrapper therefore hear nothing
    ''' when a single cab name changes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CabsByCarIdRecordSeq
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' May be Nothing, zero-length or filled, and its contents are not tied to emptyField in any
    ''' way.
    ''' </summary>
    Private arrayField() As CabsByCarIdRecord
    
    ''' <summary>
    ''' A plain Boolean without IsNullable, so it defaults to False when the message omits it.
    ''' Nothing derives it from the array, so a sequence can report False while its array is
    ''' Nothing; read both before iterating.
    ''' </summary>
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As CabsByCarIdRecord()
        Get
            ' Returns the stored array itself. Changing an element through it alters this record
            ' without any PropertyChanged event; only replacing the whole array notifies.
            Return Me.arrayField
        End Get
        Set
            Me.arrayField = value
            ' Replacing the array with Nothing still raises array, so bound views receive the
            ' cleared list.
            Me.RaisePropertyChanged("array")
        End Set
    End Property
    
    '''<remarks/>
    Public Property empty() As Boolean
        Get
            Return Me.emptyField
        End Get
        Set
            ' Setting empty leaves the array untouched, and setting array leaves empty untouched.
            ' Code that changes one must set the other itself to keep the pair consistent.
            Me.emptyField = value
            Me.RaisePropertyChanged("empty")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class SecondaryTypesByCarIdRecord
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Paired with subTypeId, but either value can be Nothing independently of the other.
    ''' </summary>
    Private subTypeDescriptionField As String
    
    ''' <summary>
    ''' Long rather than Integer, so ids above 2147483647 fit. Nullable keeps a missing id distinct
    ''' from 0.
    ''' </summary>
    Private subTypeIdField As System.Nullable(Of Long)
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property subTypeDescription() As String
        Get
            Return Me.subTypeDescriptionField
        End Get
        Set
            Me.subTypeDescriptionField = value
            Me.RaisePropertyChanged("subTypeDescription")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property subTypeId() As System.Nullable(Of Long)
        Get
            Return Me.subTypeIdField
        End Get
        Set
            Me.subTypeIdField = value
            ' Assigning Nothing after a value still raises subTypeId, so listeners learn that the
            ' id was cleared.
            Me.RaisePropertyChanged("subTypeId")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class SecondaryTypesByCarIdRecordSeq
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Entries keep the order in which the message listed them. This class adds no sorting or
    ''' lookup.
    ''' </summary>
    Private arrayField() As SecondaryTypesByCarIdRecord
    
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As SecondaryTypesByCarIdRecord()
        Get
            Return Me.arrayField
        End Get
        Set
            Me.arrayField = value
            ' Only replacing the reference notifies. A .NET array cannot grow in place, so adding
            ' an entry means building a new array and assigning it here.
            Me.RaisePropertyChanged("array")
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class WheelBasesByCarIdRecord
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same name and type as the field in AxleByCarIdRecord, but separate storage. Nothing matches
    ''' wheelbase entries to axle entries by this text.
    ''' </summary>
    Private axlePositionField As String
    
    ''' <summary>
    ''' Stored without checks, so a zero or negative value is kept as given.
    ''' </summary>
    Private wheelbaseField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' The id is Long while the measured wheelbase is Integer, so assigning one to the other needs
    ''' a conversion.
    ''' </summary>
    Private wheelbaseIdField As System.Nullable(Of Long)
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axlePosition() As String
        Get
            Return Me.axlePositionField
        End Get
        Set
            Me.axlePositionField = value
            Me.RaisePropertyChanged("axlePosition")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property wheelbase() As System.Nullable(Of Integer)
        Get
            Return Me.wheelbaseField
        End Get
        Set
            Me.wheelbaseField = value
            Me.RaisePropertyChanged("wheelbase")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property wheelbaseId() As System.Nullable(Of Long)
        Get
            Return Me.wheelbaseIdField
        End Get
        Set
            Me.wheelbaseIdField = value
            Me.RaisePropertyChanged("wheelbaseId")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class WheelBasesByCarIdRecordSeq
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A Nothing array and a zero-length array are different states that the empty flag does not
    ''' tell apart. Only a check of the array itself distinguishes them.
    ''' </summary>
    Private arrayField() As WheelBasesByCarIdRecord
    
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As WheelBasesByCarIdRecord()
        Get
            Return Me.arrayField
        End Get
        Set
            Me.arrayField = value
            Me.RaisePropertyChanged("array")
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleByIds2Record
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Starts the combined result for one car: five sequence wrappers, three detail records and the
    ''' car id. Each can be replaced on its own, and each replacement raises a separate
    ''' notification.
    ''' </summary>
    Private axlesField As AxleByCarIdRecordSeq
    
    Private cabsField As CabsByCarIdRecordSeq
    
    ''' <summary>
    ''' A plain Long without IsNullable, so a message that omits it leaves 0 here. A 0 therefore
    ''' means either no id or an actual id of 0, unlike the Nullable carId in VehicleByIdRecord.
    ''' </summary>
    Private carIdField As Long
    
    Private motorCodesField As MotorCodesByCarIdRecordSeq
    
    Private secondaryTypesField As SecondaryTypesByCarIdRecordSeq
    
    ''' <summary>
    ''' vehicleDetails, vehicleDetails2 and vehicleTerms are three different record types. Any one
    ''' of them may be Nothing while the others are set.
    ''' </summary>
    Private vehicleDetailsField As VehicleByIdRecord
    
    Private vehicleDetails2Field As VehicleDetailsRecord
    
    Private vehicleTermsField As VehicleByIdWithTermRecord
    
    Private wheelBasesField As WheelBasesByCarIdRecordSeq
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axles() As AxleByCarIdRecordSeq
        Get
            Return Me.axlesField
        End Get
        Set
            Me.axlesField = value
            ' Notifies only when the whole sequence object is replaced. Changes inside the nested
            ' sequence raise events on that object alone, so a listener here must also subscribe
            ' to it to see them.
            Me.RaisePropertyChanged("axles")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property cabs() As CabsByCarIdRecordSeq
        Get
            Return Me.cabsField
        End Get
        Set
            Me.cabsField = value
            Me.RaisePropertyChanged("cabs")
        End Set
    End Property
    
    '''<remarks/>
    Public Property carId() As Long
        Get
            Return Me.carIdField
        End Get
        Set
            Me.carIdField = value
            ' Notifies like the reference properties even though it is a value type. Assigning 0
            ' to a fresh record still raises carId.
            Me.RaisePropertyChanged("carId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorCodes() As MotorCodesByCarIdRecordSeq
        Get
            Return Me.motorCodesField
        End Get
        Set
            Me.motorCodesField = value
            ' A Nothing sequence differs from a sequence whose empty flag is True. Check for
            ' Nothing before reading empty.
            Me.RaisePropertyChanged("motorCodes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property secondaryTypes() As SecondaryTypesByCarIdRecordSeq
        Get
            Return Me.secondaryTypesField
        End Get
        Set
            Me.secondaryTypesField = value
            Me.RaisePropertyChanged("secondaryTypes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property vehicleDetails() As VehicleByIdRecord
        Get
            Return Me.vehicleDetailsField
        End Get
        Set
            Me.vehicleDetailsField = value
            ' Replacing vehicleDetails does not touch carId, so the nested carId and this one can
            ' differ; nothing here reconciles them.
            Me.RaisePropertyChanged("vehicleDetails")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property vehicleDetails2() As VehicleDetailsRecord
        Get
            Return Me.vehicleDetails2Field
        End Get
        Set
            Me.vehicleDetails2Field = value
            Me.RaisePropertyChanged("vehicleDetails2")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property vehicleTerms() As VehicleByIdWithTermRecord
        Get
            Return Me.vehicleTermsField
        End Get
        Set
            Me.vehicleTermsField = value
            Me.RaisePropertyChanged("vehicleTerms")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property wheelBases() As WheelBasesByCarIdRecordSeq
        Get
            Return Me.wheelBasesField
        End Get
        Set
            Me.wheelBasesField = value
            Me.RaisePropertyChanged("wheelBases")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleByIdRecord
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nullable Long, so an absent id reads as Nothing here, while the container's carId reads 0 in
    ''' the same case.
    ''' </summary>
    Private carIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' The name parts are stored as received; the class neither joins nor formats them.
    ''' </summary>
    Private manuNameField As String
    
    Private modelNameField As String
    
    Private typeNameField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carId() As System.Nullable(Of Long)
        Get
            Return Me.carIdField
        End Get
        Set
            Me.carIdField = value
            Me.RaisePropertyChanged("carId")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property typeName() As String
        Get
            Return Me.typeNameField
        End Get
        Set
            Me.typeNameField = value
            Me.RaisePropertyChanged("typeName")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleByIdWithTermRecord
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Pairs an id with one text term. Nothing here enforces unique ids, so a lookup over many of
    ''' these records must handle Nothing ids and repeated ids.
    ''' </summary>
    Private carIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Nothing when the element is nil. Any text, including an empty string, is kept unchanged.
    ''' </summary>
    Private termField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carId() As System.Nullable(Of Long)
        Get
            Return Me.carIdField
        End Get
        Set
            Me.carIdField = value
            Me.RaisePropertyChanged("carId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property term() As String
        Get
            Return Me.termField
        End Get
        Set
            Me.termField = value
            Me.RaisePropertyChanged("term")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleByCarIdRecord
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The four axle values are independent text, and any subset of them may be Nothing.
    ''' </summary>
    Private axleDescriptionField As String
    
    Private axleManufacturerField As String
    
    Private axleModelField As String
    
    Private axlePositionField As String
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleManufacturer() As String
        Get
            Return Me.axleManufacturerField
        End Get
        Set
            Me.axleManufacturerField = value
            Me.RaisePropertyChanged("axleManufacturer")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleModel() As String
        Get
            Return Me.axleModelField
        End Get
        Set
            Me.axleModelField = value
            Me.RaisePropertyChanged("axleModel")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axlePosition() As String
        Get
            Return Me.axlePositionField
        End Get
        Set
            Me.axlePositionField = value
            Me.RaisePropertyChanged("axlePosition")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleByCarIdRecordSeq
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the axle entries in message order. Duplicate entries are kept as separate elements.
    ''' </summary>
    Private arrayField() As AxleByCarIdRecord
    
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As AxleByCarIdRecord()
        Get
            Return Me.arrayField
        End Get
        Set
            Me.arrayField = value
            ' Assigning the same array reference again still raises array, because the setter does
            ' not compare values.
            Me.RaisePropertyChanged("array")
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorCodesByCarIdRecordSeq
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The element type is declared further down. Visual Basic resolves types regardless of their
    ''' order in the file, so the classes can be rearranged freely.
    ''' </summary>
    Private arrayField() As MotorCodesByCarIdRecord
    
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As MotorCodesByCarIdRecord()
        Get
            Return Me.arrayField
        End Get
        Set
            Me.arrayField = value
            Me.RaisePropertyChanged("array")
        End Set
    End Property
    
    '''<remarks/>
    Public Property empty() As Boolean
        Get
            Return Me.emptyField
        End Get
        Set
            Me.emptyField = value
            ' Raising empty says nothing about the array. Listeners that show the list must read
            ' array separately.
            Me.RaisePropertyChanged("empty")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorCodesByCarIdRecord
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One code per entry. Duplicate codes across entries of the same sequence are kept as the
    ''' message carried them.
    ''' </summary>
    Private motorCodeField As String
    
    '''<remarks/>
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The last of the identical raise helpers. Because each record keeps its own copy, any
        ' change to how notifications are raised must be repeated in every class.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
