' These classes are plain data records that XmlSerializer maps to and from SOAP-encoded XML, all
' in one shared namespace. Each property is backed by a private field. Every setter first stores
' the value and then raises PropertyChanged with the property's own name, so any listener sees
' each assignment, even one that stores an equal value. Two wrapper classes, EanNumbersRecordSeq
' and ArticlePricesRecordSeq, each carry an array of records next to an independent Boolean flag.
' There are no constructors or checks, so each field stays Nothing, or False for the flags, until
' a serializer or caller assigns it.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


''' <summary>
''' Holds one EAN number as text, which keeps any leading zeros that a numeric type would drop.
''' SoapTypeAttribute ties the type to the shared namespace used in SOAP encoding.
''' DebuggerStepThrough makes the debugger step over these accessors instead of into them.
''' DesignerCategory("code") makes designers open the class as code rather than as a visual
''' component.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class EanNumbersRecord
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing store for eanNumber. It is Nothing until the setter or the deserializer assigns it,
    ''' so readers must allow for a missing value.
    ''' </summary>
    Private eanNumberField As String
    
    ''' <summary>
    ''' With IsNullable true, a Nothing value is written as an element marked nil, not left out. No
    ''' element name is given, so the XML element takes the property name; renaming the property
    ''' changes what is read and written.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property eanNumber() As String
        Get
            ' Returns the stored reference as is. No trimming or format check is applied, so any
            ' text the serializer read comes back unchanged.
            Return Me.eanNumberField
        End Get
        Set
            ' The value is stored before the event is raised. A handler that reads eanNumber back
            ' therefore sees the new value, not the old one.
            Me.eanNumberField = value
            ' The name passed here must match the property name exactly. Listeners that compare
            ' names, such as data binding, will miss the change if the property is renamed and
            ' this string is not.
            Me.RaisePropertyChanged("eanNumber")
        End Set
    End Property
    
    ''' <summary>
    ''' If nothing is subscribed, RaiseEvent in Visual Basic does nothing. Records can therefore be
    ''' filled during deserialization without any handler attached.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so a derived class can raise notifications for its own properties. The name is
    ''' passed through unchecked, so a misspelled string still raises an event that no binding will
    ''' match.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Passes Me as the sender, so one handler attached to several records can tell which
        ' record changed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Wraps a list of EanNumbersRecord items together with an empty flag. The setters do not keep the
''' two in step, so a caller building one of these sets both.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class EanNumbersRecordSeq
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Stays Nothing until assigned. Code that reads it should tell Nothing apart from a
    ''' zero-length array before indexing or looping.
    ''' </summary>
    Private arrayField() As EanNumbersRecord
    
    ''' <summary>
    ''' A plain Boolean, so it defaults to False and can never be Nothing. A new instance reports
    ''' not empty even while the array is Nothing.
    ''' </summary>
    Private emptyField As Boolean
    
    ''' <summary>
    ''' The setter replaces only the array reference. Writing into an element of the existing array,
    ''' as in array(0) = r, does not go through this setter and raises no PropertyChanged on this
    ''' object.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As EanNumbersRecord()
        Get
            ' Returns the same array instance that is held internally, so changes the caller makes
            ' to its elements show up in this record.
            Return Me.arrayField
        End Get
        Set
            ' Assigning a new array does not touch emptyField. A caller who sets array to a
            ' zero-length array must still set empty if that flag has to agree.
            Me.arrayField = value
            Me.RaisePropertyChanged("array")
        End Set
    End Property
    
    ''' <summary>
    ''' There is no SoapElementAttribute and no nullable type here, so this member has no nil form
    ''' and always carries True or False.
    ''' </summary>
    Public Property empty() As Boolean
        Get
            Return Me.emptyField
        End Get
        Set
            Me.emptyField = value
            ' Raises with the literal "empty". Binding that listens for this name relies on it
            ' matching the property name.
            Me.RaisePropertyChanged("empty")
        End Set
    End Property
    
    ''' <summary>
    ''' Each instance has its own event. Subscribing to the wrapper does not report changes made
    ''' inside the EanNumbersRecord items it holds.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The event arguments carry only the name, not the old or new value. A handler must read
        ' the property again to learn what it now holds.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One article result holding identifiers, display texts, a set of tri-state has-flags and packing
''' counts. Every value-type member is Nullable, so an element missing from a response leaves the
''' property without a value instead of 0 or False.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleDirectSearchById2Record
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private articleAddNameField As String
    
    ''' <summary>
    ''' A Nullable(Of Long) separates "no id supplied" (HasValue False) from an id of 0. Read it
    ''' with HasValue or GetValueOrDefault rather than .Value, which throws when empty.
    ''' </summary>
    Private articleIdField As System.Nullable(Of Long)
    
    Private articleNameField As String
    
    Private articleNoField As String
    
    ''' <summary>
    ''' The numeric state and the articleStateName text are stored separately. Nothing here checks
    ''' that they agree.
    ''' </summary>
    Private articleStateField As System.Nullable(Of Long)
    
    Private articleStateNameField As String
    
    Private brandNameField As String
    
    ''' <summary>
    ''' A brand number held as Long next to the brandName text. The two are set independently and
    ''' can be supplied one without the other.
    ''' </summary>
    Private brandNoField As System.Nullable(Of Long)
    
    Private genericArticleIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Each has-flag is tri-state. True or False comes from the data, and Nothing means no value
    ''' was given. An If on hasAppendage.Value throws when it is Nothing, so compare with
    ''' GetValueOrDefault or check HasValue first.
    ''' </summary>
    Private hasAppendageField As System.Nullable(Of Boolean)
    
    Private hasAxleLinkField As System.Nullable(Of Boolean)
    
    Private hasCsGraphicsField As System.Nullable(Of Boolean)
    
    Private hasDocumentsField As System.Nullable(Of Boolean)
    
    Private hasLessDiscountField As System.Nullable(Of Boolean)
    
    Private hasMarkLinkField As System.Nullable(Of Boolean)
    
    Private hasMotorLinkField As System.Nullable(Of Boolean)
    
    Private hasOENField As System.Nullable(Of Boolean)
    
    Private hasPartListField As System.Nullable(Of Boolean)
    
    Private hasPricesField As System.Nullable(Of Boolean)
    
    Private hasSecurityInfoField As System.Nullable(Of Boolean)
    
    Private hasUsageField As System.Nullable(Of Boolean)
    
    Private hasVehicleLinkField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Both packing counts are Nullable(Of Integer) and are not checked against each other or
    ''' against zero.
    ''' </summary>
    Private packingUnitField As System.Nullable(Of Integer)
    
    Private quantityPerPackingUnitField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Like every element in this class, a Nothing value is written as an explicit nil element, so
    ''' an unset property still shows up in the serialized output.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleAddName() As String
        Get
            Return Me.articleAddNameField
        End Get
        Set
            Me.articleAddNameField = value
            Me.RaisePropertyChanged("articleAddName")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleId() As System.Nullable(Of Long)
        Get
            Return Me.articleIdField
        End Get
        Set
            ' Setting articleId = 42 stores a Nullable with HasValue True and Value 42, then
            ' raises PropertyChanged("articleId"). Setting it to Nothing stores HasValue False and
            ' raises the same event.
            Me.articleIdField = value
            Me.RaisePropertyChanged("articleId")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleName() As String
        Get
            Return Me.articleNameField
        End Get
        Set
            Me.articleNameField = value
            Me.RaisePropertyChanged("articleName")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleNo() As String
        Get
            Return Me.articleNoField
        End Get
        Set
            Me.articleNoField = value
            Me.RaisePropertyChanged("articleNo")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleState() As System.Nullable(Of Long)
        Get
            Return Me.articleStateField
        End Get
        Set
            Me.articleStateField = value
            Me.RaisePropertyChanged("articleState")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleStateName() As String
        Get
            Return Me.articleStateNameField
        End Get
        Set
            Me.articleStateNameField = value
            Me.RaisePropertyChanged("articleStateName")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brandName() As String
        Get
            Return Me.brandNameField
        End Get
        Set
            Me.brandNameField = value
            Me.RaisePropertyChanged("brandName")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brandNo() As System.Nullable(Of Long)
        Get
            Return Me.brandNoField
        End Get
        Set
            Me.brandNoField = value
            Me.RaisePropertyChanged("brandNo")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property genericArticleId() As System.Nullable(Of Long)
        Get
            Return Me.genericArticleIdField
        End Get
        Set
            ' A boxed Nothing assigned here becomes a Nullable with no value.
            Me.genericArticleIdField = value
            Me.RaisePropertyChanged("genericArticleId")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasAppendage() As System.Nullable(Of Boolean)
        Get
            Return Me.hasAppendageField
        End Get
        Set
            Me.hasAppendageField = value
            Me.RaisePropertyChanged("hasAppendage")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasAxleLink() As System.Nullable(Of Boolean)
        Get
            Return Me.hasAxleLinkField
        End Get
        Set
            Me.hasAxleLinkField = value
            Me.RaisePropertyChanged("hasAxleLink")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasCsGraphics() As System.Nullable(Of Boolean)
        Get
            Return Me.hasCsGraphicsField
        End Get
        Set
            Me.hasCsGraphicsField = value
            Me.RaisePropertyChanged("hasCsGraphics")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasDocuments() As System.Nullable(Of Boolean)
        Get
            Return Me.hasDocumentsField
        End Get
        Set
            Me.hasDocumentsField = value
            Me.RaisePropertyChanged("hasDocuments")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasLessDiscount() As System.Nullable(Of Boolean)
        Get
            Return Me.hasLessDiscountField
        End Get
        Set
            Me.hasLessDiscountField = value
            Me.RaisePropertyChanged("hasLessDiscount")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasMarkLink() As System.Nullable(Of Boolean)
        Get
            Return Me.hasMarkLinkField
        End Get
        Set
            Me.hasMarkLinkField = value
            Me.RaisePropertyChanged("hasMarkLink")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasMotorLink() As System.Nullable(Of Boolean)
        Get
            Return Me.hasMotorLinkField
        End Get
        Set
            Me.hasMotorLinkField = value
            Me.RaisePropertyChanged("hasMotorLink")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasOEN() As System.Nullable(Of Boolean)
        Get
            Return Me.hasOENField
        End Get
        Set
            Me.hasOENField = value
            Me.RaisePropertyChanged("hasOEN")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasPartList() As System.Nullable(Of Boolean)
        Get
            Return Me.hasPartListField
        End Get
        Set
            Me.hasPartListField = value
            Me.RaisePropertyChanged("hasPartList")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasPrices() As System.Nullable(Of Boolean)
        Get
            Return Me.hasPricesField
        End Get
        Set
            Me.hasPricesField = value
            Me.RaisePropertyChanged("hasPrices")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasSecurityInfo() As System.Nullable(Of Boolean)
        Get
            Return Me.hasSecurityInfoField
        End Get
        Set
            Me.hasSecurityInfoField = value
            Me.RaisePropertyChanged("hasSecurityInfo")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasUsage() As System.Nullable(Of Boolean)
        Get
            Return Me.hasUsageField
        End Get
        Set
            Me.hasUsageField = value
            Me.RaisePropertyChanged("hasUsage")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasVehicleLink() As System.Nullable(Of Boolean)
        Get
            Return Me.hasVehicleLinkField
        End Get
        Set
            Me.hasVehicleLinkField = value
            Me.RaisePropertyChanged("hasVehicleLink")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property packingUnit() As System.Nullable(Of Integer)
        Get
            Return Me.packingUnitField
        End Get
        Set
            Me.packingUnitField = value
            Me.RaisePropertyChanged("packingUnit")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting quantityPerPackingUnit = 10 stores HasValue True with Value 10. It then raises
    ''' "quantityPerPackingUnit", the full name; handlers that match names must use exactly this
    ''' string.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property quantityPerPackingUnit() As System.Nullable(Of Integer)
        Get
            Return Me.quantityPerPackingUnitField
        End Get
        Set
            Me.quantityPerPackingUnitField = value
            Me.RaisePropertyChanged("quantityPerPackingUnit")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Each record class declares its own copy of this helper and event because the classes inherit
    ''' only from Object and share no base.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds the same has-flags, state and packing members as ArticleDirectSearchById2Record and adds
''' articleLinkId. It has no articleName, brandName, brandNo or genericArticleId. There is no shared
''' base type or interface, so code that handles both records has to map each one separately.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AssignedArticleById2Record
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private articleAddNameField As String
    
    Private articleIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' A separate Nullable(Of Long) from articleId, so a record can carry one without the other.
    ''' Check HasValue on each before using either.
    ''' </summary>
    Private articleLinkIdField As System.Nullable(Of Long)
    
    Private articleNoField As String
    
    Private articleStateField As System.Nullable(Of Long)
    
    Private articleStateNameField As String
    
    Private hasAppendageField As System.Nullable(Of Boolean)
    
    Private hasAxleLinkField As System.Nullable(Of Boolean)
    
    Private hasCsGraphicsField As System.Nullable(Of Boolean)
    
    Private hasDocumentsField As System.Nullable(Of Boolean)
    
    Private hasLessDiscountField As System.Nullable(Of Boolean)
    
    Private hasMarkLinkField As System.Nullable(Of Boolean)
    
    Private hasMotorLinkField As System.Nullable(Of Boolean)
    
    Private hasOENField As System.Nullable(Of Boolean)
    
    Private hasPartListField As System.Nullable(Of Boolean)
    
    Private hasPricesField As System.Nullable(Of Boolean)
    
    Private hasSecurityInfoField As System.Nullable(Of Boolean)
    
    Private hasUsageField As System.Nullable(Of Boolean)
    
    Private hasVehicleLinkField As System.Nullable(Of Boolean)
    
    Private packingUnitField As System.Nullable(Of Integer)
    
    Private quantityPerPackingUnitField As System.Nullable(Of Integer)
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleAddName() As String
        Get
            Return Me.articleAddNameField
        End Get
        Set
            Me.articleAddNameField = value
            Me.RaisePropertyChanged("articleAddName")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleId() As System.Nullable(Of Long)
        Get
            Return Me.articleIdField
        End Get
        Set
            ' The setter does the same as in the other record class: it stores the value, then
            ' raises the literal property name.
            Me.articleIdField = value
            Me.RaisePropertyChanged("articleId")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleLinkId() As System.Nullable(Of Long)
        Get
            Return Me.articleLinkIdField
        End Get
        Set
            Me.articleLinkIdField = value
            Me.RaisePropertyChanged("articleLinkId")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleNo() As String
        Get
            Return Me.articleNoField
        End Get
        Set
            Me.articleNoField = value
            Me.RaisePropertyChanged("articleNo")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleState() As System.Nullable(Of Long)
        Get
            Return Me.articleStateField
        End Get
        Set
            Me.articleStateField = value
            Me.RaisePropertyChanged("articleState")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleStateName() As String
        Get
            Return Me.articleStateNameField
        End Get
        Set
            Me.articleStateNameField = value
            Me.RaisePropertyChanged("articleStateName")
        End Set
    End Property
    
    ''' <summary>
    ''' The hasAppendage to hasVehicleLink properties below share their names and Nullable(Of
    ''' Boolean) type with the other article record. A value copied from one to the other keeps
    ''' Nothing as Nothing.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasAppendage() As System.Nullable(Of Boolean)
        Get
            Return Me.hasAppendageField
        End Get
        Set
            Me.hasAppendageField = value
            Me.RaisePropertyChanged("hasAppendage")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasAxleLink() As System.Nullable(Of Boolean)
        Get
            Return Me.hasAxleLinkField
        End Get
        Set
            Me.hasAxleLinkField = value
            Me.RaisePropertyChanged("hasAxleLink")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasCsGraphics() As System.Nullable(Of Boolean)
        Get
            Return Me.hasCsGraphicsField
        End Get
        Set
            Me.hasCsGraphicsField = value
            Me.RaisePropertyChanged("hasCsGraphics")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasDocuments() As System.Nullable(Of Boolean)
        Get
            Return Me.hasDocumentsField
        End Get
        Set
            Me.hasDocumentsField = value
            Me.RaisePropertyChanged("hasDocuments")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasLessDiscount() As System.Nullable(Of Boolean)
        Get
            Return Me.hasLessDiscountField
        End Get
        Set
            Me.hasLessDiscountField = value
            Me.RaisePropertyChanged("hasLessDiscount")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasMarkLink() As System.Nullable(Of Boolean)
        Get
            Return Me.hasMarkLinkField
        End Get
        Set
            Me.hasMarkLinkField = value
            Me.RaisePropertyChanged("hasMarkLink")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasMotorLink() As System.Nullable(Of Boolean)
        Get
            Return Me.hasMotorLinkField
        End Get
        Set
            Me.hasMotorLinkField = value
            Me.RaisePropertyChanged("hasMotorLink")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasOEN() As System.Nullable(Of Boolean)
        Get
            Return Me.hasOENField
        End Get
        Set
            Me.hasOENField = value
            Me.RaisePropertyChanged("hasOEN")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasPartList() As System.Nullable(Of Boolean)
        Get
            Return Me.hasPartListField
        End Get
        Set
            Me.hasPartListField = value
            Me.RaisePropertyChanged("hasPartList")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasPrices() As System.Nullable(Of Boolean)
        Get
            Return Me.hasPricesField
        End Get
        Set
            Me.hasPricesField = value
            Me.RaisePropertyChanged("hasPrices")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasSecurityInfo() As System.Nullable(Of Boolean)
        Get
            Return Me.hasSecurityInfoField
        End Get
        Set
            Me.hasSecurityInfoField = value
            Me.RaisePropertyChanged("hasSecurityInfo")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasUsage() As System.Nullable(Of Boolean)
        Get
            Return Me.hasUsageField
        End Get
        Set
            Me.hasUsageField = value
            Me.RaisePropertyChanged("hasUsage")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasVehicleLink() As System.Nullable(Of Boolean)
        Get
            Return Me.hasVehicleLinkField
        End Get
        Set
            Me.hasVehicleLinkField = value
            Me.RaisePropertyChanged("hasVehicleLink")
        End Set
    End Property
    
    ''' <summary>
    ''' No setter checks ranges, so zero or negative packing values are stored as given.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property packingUnit() As System.Nullable(Of Integer)
        Get
            Return Me.packingUnitField
        End Get
        Set
            Me.packingUnitField = value
            Me.RaisePropertyChanged("packingUnit")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property quantityPerPackingUnit() As System.Nullable(Of Integer)
        Get
            Return Me.quantityPerPackingUnitField
        End Get
        Set
            Me.quantityPerPackingUnitField = value
            Me.RaisePropertyChanged("quantityPerPackingUnit")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raises only for this record. A wrapper or list that holds the record learns nothing of the
    ''' change unless it subscribes here.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One price entry: amount, currency, discount text, price type, unit identifiers and names, and
''' validity bounds. None of these are checked against each other, so a record can hold a price with
''' no currency, or unit ids without names.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticlePricesRecord
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Currency is free text with no validation, so comparing currencies is a string comparison.
    ''' </summary>
    Private currencyField As String
    
    ''' <summary>
    ''' The discount is text, not a number. With Option Strict Off, arithmetic on it compiles
    ''' through implicit conversion but throws at run time if the text cannot be parsed as a number.
    ''' </summary>
    Private discountField As String
    
    Private hasLessDiscountField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Holds whole numbers only, so a price with a fractional part cannot be stored in this field
    ''' as it is.
    ''' </summary>
    Private priceField As System.Nullable(Of Integer)
    
    Private priceTypeIdField As System.Nullable(Of Long)
    
    Private priceTypeNameField As String
    
    ''' <summary>
    ''' priceUnitId is a Nullable(Of Long), while quantityUnitId below is a String. The two unit
    ''' identifiers cannot be compared directly without converting one of them.
    ''' </summary>
    Private priceUnitIdField As System.Nullable(Of Long)
    
    Private priceUnitNameField As String
    
    ''' <summary>
    ''' Held as text, so an identifier that looks numeric is compared as a string, where "07" and
    ''' "7" differ.
    ''' </summary>
    Private quantityUnitIdField As String
    
    Private quantityUnitNameField As String
    
    ''' <summary>
    ''' validDateFrom and validDateTo are Nullable(Of Integer) and are not checked against each
    ''' other. Nothing stops From from being greater than To, and either one may be Nothing.
    ''' </summary>
    Private validDateFromField As System.Nullable(Of Integer)
    
    Private validDateToField As System.Nullable(Of Integer)
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property currency() As String
        Get
            Return Me.currencyField
        End Get
        Set
            Me.currencyField = value
            Me.RaisePropertyChanged("currency")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property discount() As String
        Get
            Return Me.discountField
        End Get
        Set
            Me.discountField = value
            Me.RaisePropertyChanged("discount")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasLessDiscount() As System.Nullable(Of Boolean)
        Get
            Return Me.hasLessDiscountField
        End Get
        Set
            Me.hasLessDiscountField = value
            Me.RaisePropertyChanged("hasLessDiscount")
        End Set
    End Property
    
    ''' <summary>
    ''' A price of 0 and a missing price differ: 0 gives HasValue True with Value 0, while a missing
    ''' element leaves HasValue False.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property price() As System.Nullable(Of Integer)
        Get
            Return Me.priceField
        End Get
        Set
            Me.priceField = value
            Me.RaisePropertyChanged("price")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property priceTypeId() As System.Nullable(Of Long)
        Get
            Return Me.priceTypeIdField
        End Get
        Set
            Me.priceTypeIdField = value
            Me.RaisePropertyChanged("priceTypeId")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property priceTypeName() As String
        Get
            Return Me.priceTypeNameField
        End Get
        Set
            Me.priceTypeNameField = value
            Me.RaisePropertyChanged("priceTypeName")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property priceUnitId() As System.Nullable(Of Long)
        Get
            Return Me.priceUnitIdField
        End Get
        Set
            Me.priceUnitIdField = value
            Me.RaisePropertyChanged("priceUnitId")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property priceUnitName() As String
        Get
            Return Me.priceUnitNameField
        End Get
        Set
            Me.priceUnitNameField = value
            Me.RaisePropertyChanged("priceUnitName")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property quantityUnitId() As String
        Get
            Return Me.quantityUnitIdField
        End Get
        Set
            Me.quantityUnitIdField = value
            Me.RaisePropertyChanged("quantityUnitId")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property quantityUnitName() As String
        Get
            Return Me.quantityUnitNameField
        End Get
        Set
            Me.quantityUnitNameField = value
            Me.RaisePropertyChanged("quantityUnitName")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property validDateFrom() As System.Nullable(Of Integer)
        Get
            ' Returns the stored Nullable unchanged. No conversion to a date type happens in this
            ' class.
            Return Me.validDateFromField
        End Get
        Set
            Me.validDateFromField = value
            Me.RaisePropertyChanged("validDateFrom")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property validDateTo() As System.Nullable(Of Integer)
        Get
            Return Me.validDateToField
        End Get
        Set
            Me.validDateToField = value
            Me.RaisePropertyChanged("validDateTo")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Matches the other record classes. The event is raised after the field changes, and only the
    ''' property name is passed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The counterpart to EanNumbersRecordSeq for prices: an array of ArticlePricesRecord plus an
''' independent empty flag. Setting one member does not change the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ArticlePricesRecordSeq
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing until assigned. A null array and a zero-length array are different states, and
    ''' readers must handle both before looping.
    ''' </summary>
    Private arrayField() As ArticlePricesRecord
    
    ''' <summary>
    ''' Defaults to False. A freshly created wrapper therefore claims to be non-empty while its
    ''' array is still Nothing.
    ''' </summary>
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ArticlePricesRecord()
        Get
            Return Me.arrayField
        End Get
        Set
            ' Replacing the array raises "array" once. Changes to individual price records inside
            ' it raise events only on those records.
            Me.arrayField = value
            Me.RaisePropertyChanged("array")
        End Set
    End Property
    
    ''' <summary>
    ''' This member has no SoapElementAttribute and no nullable type, so it always carries a Boolean
    ''' value when serialized.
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raises this wrapper's own event with the given name. Subscribing to it does not report
    ''' changes made inside the price records held in the array.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
