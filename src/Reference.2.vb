' Holds records and list wrappers that the .NET encoded SOAP serializer reads and writes for
' article data. There are six record types with mostly nullable fields, and six Seq types that
' each pair an array of one record type with a separate Boolean. Data arrives when the serializer
' calls each property setter. Every setter assigns its backing field and only then raises
' PropertyChanged, so a handler that reads the property back sees the new value. No setter checks
' input or compares old with new, so assigning an unchanged value still notifies listeners. The
' types share no state; a Seq only references its record array.
Option Strict On
Option Explicit On

''' <summary>
''' Wraps an array of ReplacedByNumbersRecord together with an empty flag. The SoapType namespace
''' must match the one used for this encoded type in the messages, or the serializer will not map
''' the element back to this class. Serializable permits runtime serialization, and
''' DebuggerStepThrough lets the debugger step over these accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ReplacedByNumbersRecordSeq
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' May be Nothing. The setter keeps the caller's array reference itself, so replacing an
    ''' element inside that array later changes what this property returns, and no PropertyChanged
    ''' event is raised for it.
    ''' </summary>
    Private arrayField() As ReplacedByNumbersRecord
    
    ''' <summary>
    ''' Starts as False. No code here derives it from arrayField, so True alongside a non-empty
    ''' array, or False with Nothing, is possible; readers should check both.
    ''' </summary>
    Private emptyField As Boolean
    
    ''' <summary>
    ''' IsNullable:=true makes the serializer write a Nothing array as an explicit nil element
    ''' instead of dropping it.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ReplacedByNumbersRecord()
        Get
            Return Me.arrayField
        End Get
        Set
            Me.arrayField = value
            ' Runs after the assignment, so listeners never observe the old array through the
            ' getter.
            Me.RaisePropertyChanged("array")
        End Set
    End Property
    
    ''' <summary>
    ''' Carries no SoapElement attribute and, being a plain Boolean, always has a value to
    ''' serialize.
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
    ''' This instance holds its subscribers for its lifetime; with no handler attached, RaiseEvent
    ''' below does nothing, so no null check is needed.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so a derived class can announce its own properties. The name is a literal string,
    ''' so renaming a property without changing the literal leaves listeners watching a name that
    ''' never fires.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Single-field record; when the element is nil, replaceNumber stays Nothing rather than becoming
''' an empty string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ReplacedByNumbersRecord
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Stores the value as text, so leading zeros and separators are kept exactly as received.
    ''' </summary>
    Private replaceNumberField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property replaceNumber() As String
        Get
            Return Me.replaceNumberField
        End Get
        Set
            Me.replaceNumberField = value
            ' Raised even when the same string is assigned again, because no comparison precedes
            ' it.
            Me.RaisePropertyChanged("replaceNumber")
        End Set
    End Property
    
    ''' <summary>
    ''' Follows the same notification pattern as the Seq wrapper; each record instance keeps its own
    ''' subscriber list.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Record of four fields where the two numeric ones are Nullable(Of Integer), letting a missing
''' number be told apart from a real zero.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleOENumbersRecord
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' HasValue is False when the element was absent or nil. Reading .Value in that case throws
    ''' InvalidOperationException, so callers should test HasValue or use GetValueOrDefault.
    ''' </summary>
    Private blockNumberField As System.Nullable(Of Integer)
    
    Private brandNameField As String
    
    Private oeNumberField As String
    
    ''' <summary>
    ''' Also nullable; nothing here orders records by it or checks it for duplicates, so any sorting
    ''' is left to the consumer.
    ''' </summary>
    Private sortNumberField As System.Nullable(Of Integer)
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property blockNumber() As System.Nullable(Of Integer)
        Get
            Return Me.blockNumberField
        End Get
        Set
            Me.blockNumberField = value
            ' Assigning Nothing still raises the event, which lets a bound view clear the field.
            Me.RaisePropertyChanged("blockNumber")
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
    Public Property oeNumber() As String
        Get
            Return Me.oeNumberField
        End Get
        Set
            Me.oeNumberField = value
            Me.RaisePropertyChanged("oeNumber")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property sortNumber() As System.Nullable(Of Integer)
        Get
            Return Me.sortNumberField
        End Get
        Set
            Me.sortNumberField = value
            Me.RaisePropertyChanged("sortNumber")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Array wrapper for ArticleOENumbersRecord items, shaped like ReplacedByNumbersRecordSeq. The
''' array may contain Nothing entries because no element is checked on assignment.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleOENumbersRecordSeq
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The getter returns this same array object, not a copy, so callers that modify its elements
    ''' change the wrapper's contents.
    ''' </summary>
    Private arrayField() As ArticleOENumbersRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ArticleOENumbersRecord()
        Get
            Return Me.arrayField
        End Get
        Set
            Me.arrayField = value
            Me.RaisePropertyChanged("array")
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of array: setting empty never clears or allocates the array, and setting array
    ''' never updates empty.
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
    ''' Each call allocates a new PropertyChangedEventArgs, even when no listener is attached.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Price record with eleven fields, all nullable or reference typed, so every field can be missing
''' independently of the others.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticlePricesNormalAustauschRecord
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private currencyField As String
    
    ''' <summary>
    ''' Tri-state: True, False, or no value when the element was absent. Treating a missing value as
    ''' False is a choice the caller must make explicitly, for example with GetValueOrDefault().
    ''' </summary>
    Private hasLessDiscountField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Held as a whole Integer, and this class applies no currency handling or scaling, so a
    ''' received 1999 stays 1999 here.
    ''' </summary>
    Private priceField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' The type and unit identifiers are Long, while their names are separate strings; nothing here
    ''' keeps an Id and its Name consistent.
    ''' </summary>
    Private priceTypeIdField As System.Nullable(Of Long)
    
    Private priceTypeNameField As String
    
    Private priceUnitIdField As System.Nullable(Of Long)
    
    Private priceUnitNameField As String
    
    ''' <summary>
    ''' Unlike priceUnitId and priceTypeId, the quantity unit identifier is a String, so comparisons
    ''' against it are text comparisons.
    ''' </summary>
    Private quantityUnitIdField As String
    
    Private quantityUnitNameField As String
    
    ''' <summary>
    ''' Both validity bounds are plain nullable Integers, not DateTime, so no parsing or range check
    ''' happens on set. Nothing requires validDateFrom to be less than or equal to validDateTo.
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
    Public Property price() As System.Nullable(Of Integer)
        Get
            Return Me.priceField
        End Get
        Set
            Me.priceField = value
            ' Notifies with the literal "price"; listeners keyed on property names depend on this
            ' exact spelling.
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
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Wrapper holding price records. A Nothing array and a zero-length array are distinct states here,
''' and the serializer writes the first as nil.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticlePricesNormalAustauschRecordSeq
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds whatever array was last assigned, including one of length zero.
    ''' </summary>
    Private arrayField() As ArticlePricesNormalAustauschRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ArticlePricesNormalAustauschRecord()
        Get
            Return Me.arrayField
        End Get
        Set
            Me.arrayField = value
            Me.RaisePropertyChanged("array")
        End Set
    End Property
    
    ''' <summary>
    ''' Reads False until set, since the backing field is never initialised explicitly.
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
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Identity record for an article. articleId is its only numeric field and is nullable, so a record
''' may carry names and a number but no id.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MainArticlesRecord
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private articleAddNameField As String
    
    ''' <summary>
    ''' Nullable(Of Long) gives the full 64-bit range; narrowing it with CInt throws
    ''' OverflowException for ids above 2,147,483,647.
    ''' </summary>
    Private articleIdField As System.Nullable(Of Long)
    
    Private articleNameField As String
    
    ''' <summary>
    ''' Kept as a String, so part numbers containing letters or dashes are preserved as sent.
    ''' </summary>
    Private articleNumberField As String
    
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
    Public Property articleNumber() As String
        Get
            Return Me.articleNumberField
        End Get
        Set
            Me.articleNumberField = value
            Me.RaisePropertyChanged("articleNumber")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Wrapper for MainArticlesRecord items; because it is Serializable, its whole graph, records
''' included, goes through runtime serialization together.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MainArticlesRecordSeq
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The items are MainArticlesRecord references, so two slots may point at the same record, and
    ''' a change made through one shows in both.
    ''' </summary>
    Private arrayField() As MainArticlesRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As MainArticlesRecord()
        Get
            Return Me.arrayField
        End Get
        Set
            Me.arrayField = value
            Me.RaisePropertyChanged("array")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized without IsNullable, like the other wrappers' flags, since a Boolean cannot be
    ''' Nothing.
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
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Free-text information record made of two nullable Long identifiers and two strings, each
''' settable on its own.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ImmediateInfosRecord
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing here ties infoId to infoTypeId; they are stored and notified separately.
    ''' </summary>
    Private infoIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Text is stored unchanged; no trimming, length limit or encoding step is applied on set.
    ''' </summary>
    Private infoTextField As String
    
    Private infoTypeIdField As System.Nullable(Of Long)
    
    Private infoTypeNameField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property infoId() As System.Nullable(Of Long)
        Get
            Return Me.infoIdField
        End Get
        Set
            Me.infoIdField = value
            Me.RaisePropertyChanged("infoId")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property infoText() As String
        Get
            Return Me.infoTextField
        End Get
        Set
            Me.infoTextField = value
            ' Fired after infoTextField changes, so a handler reading infoText gets the new text.
            Me.RaisePropertyChanged("infoText")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property infoTypeId() As System.Nullable(Of Long)
        Get
            Return Me.infoTypeIdField
        End Get
        Set
            Me.infoTypeIdField = value
            Me.RaisePropertyChanged("infoTypeId")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property infoTypeName() As String
        Get
            Return Me.infoTypeNameField
        End Get
        Set
            Me.infoTypeNameField = value
            Me.RaisePropertyChanged("infoTypeName")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Wrapper for ImmediateInfosRecord items. A For Each over array throws NullReferenceException when
''' it is Nothing, so check it before looping.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ImmediateInfosRecordSeq
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Replaced wholesale on set; there is no member to add or remove single records.
    ''' </summary>
    Private arrayField() As ImmediateInfosRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ImmediateInfosRecord()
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
''' Attribute record with eleven fields. Value data comes both as a text attrValue and as a numeric
''' attrValueId, and the two are stored independently.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ImmediateAttributsRecord
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nullable Long; as with every numeric field in this record, absence is represented by
    ''' HasValue = False rather than by zero.
    ''' </summary>
    Private attrBlockNoField As System.Nullable(Of Long)
    
    Private attrIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' One of two tri-state flags: a missing flag is neither True nor False, so comparisons should
    ''' account for the no-value case.
    ''' </summary>
    Private attrIsConditionalField As System.Nullable(Of Boolean)
    
    Private attrIsIntervalField As System.Nullable(Of Boolean)
    
    Private attrNameField As String
    
    Private attrShortNameField As String
    
    ''' <summary>
    ''' Another Long identifier; nothing here checks that it refers to an existing attribute or that
    ''' it differs from attrId.
    ''' </summary>
    Private attrSuccessorIdField As System.Nullable(Of Long)
    
    Private attrTypeField As String
    
    Private attrUnitField As String
    
    ''' <summary>
    ''' Held as text whatever the attribute's kind, so a numeric value such as "12.5" is not parsed
    ''' here; attrUnit and attrType are kept as separate strings.
    ''' </summary>
    Private attrValueField As String
    
    Private attrValueIdField As System.Nullable(Of Long)
    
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
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrIsConditional() As System.Nullable(Of Boolean)
        Get
            Return Me.attrIsConditionalField
        End Get
        Set
            Me.attrIsConditionalField = value
            ' Each setter raises its own event, so assigning all eleven fields in turn produces
            ' eleven notifications.
            Me.RaisePropertyChanged("attrIsConditional")
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrIsInterval() As System.Nullable(Of Boolean)
        Get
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
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrSuccessorId() As System.Nullable(Of Long)
        Get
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
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrValueId() As System.Nullable(Of Long)
        Get
            Return Me.attrValueIdField
        End Get
        Set
            Me.attrValueIdField = value
            Me.RaisePropertyChanged("attrValueId")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Wrapper for ImmediateAttributsRecord items, the last of the six record and Seq pairs; it holds
''' no reference to any other wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ImmediateAttributsRecordSeq
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' No length limit applies; the array is kept exactly as given, including Nothing slots.
    ''' </summary>
    Private arrayField() As ImmediateAttributsRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ImmediateAttributsRecord()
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
    
    ''' <summary>
    ''' This wrapper raises its event only here, and both of its setters route through it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
