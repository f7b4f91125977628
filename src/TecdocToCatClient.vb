Option Strict On
Option Explicit On



''' <summary>
''' Client for the TecdocToCat contract. Each member forwards its argument unchanged and returns
''' the service's reply unchanged. There is no caching, retrying or argument checking here, so
''' null or out-of-range values reach the service as given, and errors come back to the caller
''' as raised. DebuggerStepThrough makes the debugger step over these members. ClientBase
''' implements IDisposable, and disposing calls Close, which throws on a faulted channel and can
''' hide the exception that faulted it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class TecdocToCatClient
    Inherits System.ServiceModel.ClientBase(Of ValteTec.Service.TecdocService.TecdocToCat)
    Implements ValteTec.Service.TecdocService.TecdocToCat
    
    ''' <summary>
    ''' Reads the client endpoint for the TecdocToCat contract from the application
    ''' configuration. Construction fails if the configuration holds no endpoint for this
    ''' contract, or more than one.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The name must match the name attribute of a client endpoint for this contract in the
    ''' configuration, otherwise construction fails.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        ' .NET's ClientBase takes no configuration name: its configuration constructor throws
        ' PlatformNotSupportedException, as do the two overloads below that call it.
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Binding and behaviours come from the named configuration endpoint, and only its address
    ''' is replaced by this string. A string that is not a valid absolute URI fails
    ''' construction.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        ' Neither endpointConfigurationName nor remoteAddress reaches the base class, because the
        ' parameterless base constructor runs here. The address string is therefore not parsed at
        ' this point, and the client is set up exactly as New() sets it up.
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Same as the string overload, but an EndpointAddress can also carry identity and headers
    ''' along with the URI.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        ' Both arguments go unused here too, so the identity and headers an EndpointAddress could
        ' carry are not applied. The channel comes from the same parameterless base call as in
        ' New().
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Nothing is read from the application configuration here, so the caller's binding alone
    ''' sets the timeouts and message size limits. Standard bindings default
    ''' MaxReceivedMessageSize to 65536 bytes. Any reply larger than that fails the call with a
    ''' communication error unless the binding raises the limit.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        ' Of the overloads in this class, only this one hands its arguments to ClientBase. Use it
        ' when code, not configuration, must decide the binding and the address the channel is
        ' later built from.
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Every operation below only forwards to MyBase.Channel. ClientBase creates and opens that
    ''' channel on first use, so connection failures show up on the first call, not in the
    ''' constructor. Each call blocks until the reply arrives or the binding's send timeout runs
    ''' out, which raises a TimeoutException. A fault returned by the service arrives as a
    ''' FaultException, and transport problems arrive as a CommunicationException. After a
    ''' timeout or communication error this instance can be left faulted, and every later call
    ''' then throws. In that case call Abort and build a new client rather than retrying on this
    ''' one.
    ''' </summary>
    Public Function getLoad() As Integer Implements ValteTec.Service.TecdocService.TecdocToCat.getLoad
        ' MyBase.Channel is the proxy that ClientBase builds for the TecdocToCat contract, not
        ' this object. The call therefore goes out over the binding instead of back into this
        ' method. The Integer it returns has whatever meaning the service gives it, and nothing
        ' here maps or bounds it.
        Return MyBase.Channel.getLoad
    End Function
    
    ''' <summary>
    ''' getLoad and getTarget are the only operations that take no request object.
    ''' </summary>
    Public Function getTarget() As String Implements ValteTec.Service.TecdocService.TecdocToCat.getTarget
        ' The String reply reaches the caller exactly as it was deserialized. No trimming,
        ' defaulting or null substitution happens in between.
        Return MyBase.Channel.getTarget
    End Function
    
    Public Function getLanguages(ByVal in0 As ValteTec.Service.TecdocService.LanguagesRequest) As ValteTec.Service.TecdocService.LanguagesResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getLanguages
        ' The Implements clause, not the VB method name, ties this function to the contract
        ' member. Renaming the function leaves the wire operation untouched. Here the request and
        ' response types match the operation name.
        Return MyBase.Channel.getLanguages(in0)
    End Function
    
    Public Function getCountries(ByVal in0 As ValteTec.Service.TecdocService.CountriesRequest) As ValteTec.Service.TecdocService.CountriesResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getCountries
        ' Because the call blocks until the reply arrives, the caller may reuse or change the
        ' CountriesRequest object once this returns.
        Return MyBase.Channel.getCountries(in0)
    End Function
    
    Public Function getCountryGroups(ByVal in0 As ValteTec.Service.TecdocService.CountryGroupsRequest) As ValteTec.Service.TecdocService.CountryGroupsResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getCountryGroups
        ' Country groups have their own request and response types, separate from getCountries. A
        ' request or a result handler written for one cannot be passed to the other.
        Return MyBase.Channel.getCountryGroups(in0)
    End Function
    
    Public Function getKeyValuesForTraderMode(ByVal in0 As ValteTec.Service.TecdocService.KeyValuesForTraderModeRequest) As ValteTec.Service.TecdocService.KeyValuesForTraderModeResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getKeyValuesForTraderMode
        ' This is synchronous like the rest of the class. Calling it on a UI thread holds that
        ' thread until the reply arrives or the binding's send timeout raises TimeoutException.
        Return MyBase.Channel.getKeyValuesForTraderMode(in0)
    End Function
    
    ''' <summary>
    ''' The operation carries 2 but takes the plain CriteriaRequest.
    ''' </summary>
    Public Function getCriteria2(ByVal in0 As ValteTec.Service.TecdocService.CriteriaRequest) As ValteTec.Service.TecdocService.Criteria2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getCriteria2
        ' The reply type is Criteria2Response. The 2 therefore appears on the operation and its
        ' response but not on the request that callers build.
        Return MyBase.Channel.getCriteria2(in0)
    End Function
    
    Public Function getBrandsForAssortment(ByVal in0 As ValteTec.Service.TecdocService.BrandsForAssortmentRequest) As ValteTec.Service.TecdocService.BrandsForAssortmentResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getBrandsForAssortment
        ' Request and response both carry the BrandsForAssortment name. The argument is passed
        ' through with no check for Nothing, so any rejection of an empty request comes from the
        ' service or the serializer.
        Return MyBase.Channel.getBrandsForAssortment(in0)
    End Function
    
    Public Function getManufacturerInfosById(ByVal in0 As ValteTec.Service.TecdocService.ManufacturerInfosByIdRequest) As ValteTec.Service.TecdocService.ManufacturerInfosByIdResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getManufacturerInfosById
        ' getManufacturerInfosById and getManufacturerInfosById2 take different request types.
        ' Moving a caller to the 2 form means building a ManufacturerInfosById2Request, not
        ' reusing the old object.
        Return MyBase.Channel.getManufacturerInfosById(in0)
    End Function
    
    Public Function getManufacturerInfosById2(ByVal in0 As ValteTec.Service.TecdocService.ManufacturerInfosById2Request) As ValteTec.Service.TecdocService.ManufacturerInfosById2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getManufacturerInfosById2
        ' This returns ManufacturerInfosById2Response, which is a separate type from
        ' ManufacturerInfosByIdResponse. Code that reads the older reply has to be adapted to read
        ' this one.
        Return MyBase.Channel.getManufacturerInfosById2(in0)
    End Function
    
    Public Function getVehicleManufacturers2(ByVal in0 As ValteTec.Service.TecdocService.VehicleManufacturers2Request) As ValteTec.Service.TecdocService.VehicleManufacturers2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getVehicleManufacturers2
        ' getVehicleManufacturers2 and getVehicleManufacturers3 each have their own numbered
        ' request and response. Here the numbers in the operation and type names agree.
        Return MyBase.Channel.getVehicleManufacturers2(in0)
    End Function
    
    Public Function getVehicleManufacturers3(ByVal in0 As ValteTec.Service.TecdocService.VehicleManufacturers3Request) As ValteTec.Service.TecdocService.VehicleManufacturers3Response Implements ValteTec.Service.TecdocService.TecdocToCat.getVehicleManufacturers3
        ' The 3 form shares no type with the 2 form, so switching between them changes both the
        ' request that is built and the reply that is read.
        Return MyBase.Channel.getVehicleManufacturers3(in0)
    End Function
    
    Public Function getVehicleModels2(ByVal in0 As ValteTec.Service.TecdocService.VehicleModels2Request) As ValteTec.Service.TecdocService.VehicleModels2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getVehicleModels2
        ' VehicleModels2Request and VehicleModels2Response belong to this operation alone. No
        ' other method in the class takes or returns them.
        Return MyBase.Channel.getVehicleModels2(in0)
    End Function
    
    Public Function getVehicleModels3(ByVal in0 As ValteTec.Service.TecdocService.VehicleModels3Request) As ValteTec.Service.TecdocService.VehicleModels3Response Implements ValteTec.Service.TecdocService.TecdocToCat.getVehicleModels3
        ' The 3 variant pairs with VehicleModels3Request and VehicleModels3Response, following the
        ' same numbering as getVehicleManufacturers3.
        Return MyBase.Channel.getVehicleModels3(in0)
    End Function
    
    Public Function getAxisConfigurations(ByVal in0 As ValteTec.Service.TecdocService.AxisConfigurationsRequest) As ValteTec.Service.TecdocService.AxisConfigurationsResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getAxisConfigurations
        ' The request and response types are named after the operation. Any partial or empty data
        ' in the reply is handed back exactly as the service sent it.
        Return MyBase.Channel.getAxisConfigurations(in0)
    End Function
    
    Public Function getConstructionTypes(ByVal in0 As ValteTec.Service.TecdocService.ConstructionTypesRequest) As ValteTec.Service.TecdocService.ConstructionTypesResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getConstructionTypes
        ' ConstructionTypes has a single form here, with no numbered, StringList or Single
        ' variant.
        Return MyBase.Channel.getConstructionTypes(in0)
    End Function
    
    Public Function getFuelTypes(ByVal in0 As ValteTec.Service.TecdocService.FuelTypesRequest) As ValteTec.Service.TecdocService.FuelTypesResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getFuelTypes
        ' FuelTypes likewise has a single form, with its own request and response types.
        Return MyBase.Channel.getFuelTypes(in0)
    End Function
    
    Public Function getVehicleIdsByCarTypeManuIdTerm(ByVal in0 As ValteTec.Service.TecdocService.VehicleIdsByCarTypeManuIdTermRequest) As ValteTec.Service.TecdocService.VehicleIdsByCarTypeManuIdTermResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getVehicleIdsByCarTypeManuIdTerm
        ' This unnumbered form and the 2 form below take different request types. A
        ' VehicleIdsByCarTypeManuIdTermRequest fits only this operation.
        Return MyBase.Channel.getVehicleIdsByCarTypeManuIdTerm(in0)
    End Function
    
    Public Function getVehicleIdsByCarTypeManuIdTerm2(ByVal in0 As ValteTec.Service.TecdocService.VehicleIdsByCarTypeManuIdTerm2Request) As ValteTec.Service.TecdocService.VehicleIdsByCarTypeManuIdTerm2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getVehicleIdsByCarTypeManuIdTerm2
        ' This returns VehicleIdsByCarTypeManuIdTerm2Response, so the reply is read differently
        ' from the unnumbered form's reply.
        Return MyBase.Channel.getVehicleIdsByCarTypeManuIdTerm2(in0)
    End Function
    
    Public Function getVehicleIdsByCarTypeManuIdModelIdCriteria2(ByVal in0 As ValteTec.Service.TecdocService.VehicleIdsByCarTypeManuIdModelIdCriteria2Request) As ValteTec.Service.TecdocService.VehicleIdsByCarTypeManuIdModelIdCriteria2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getVehicleIdsByCarTypeManuIdModelIdCriteria2
        ' The ModelIdCriteria operations exist only as 2 and 3 here, with no unnumbered form. Each
        ' pairs with the request and response that carry its own number.
        Return MyBase.Channel.getVehicleIdsByCarTypeManuIdModelIdCriteria2(in0)
    End Function
    
    Public Function getVehicleIdsByCarTypeManuIdModelIdCriteria3(ByVal in0 As ValteTec.Service.TecdocService.VehicleIdsByCarTypeManuIdModelIdCriteria3Request) As ValteTec.Service.TecdocService.VehicleIdsByCarTypeManuIdModelIdCriteria3Response Implements ValteTec.Service.TecdocService.TecdocToCat.getVehicleIdsByCarTypeManuIdModelIdCriteria3
        ' The 3 variant takes VehicleIdsByCarTypeManuIdModelIdCriteria3Request. A request built
        ' for the 2 variant cannot be passed here.
        Return MyBase.Channel.getVehicleIdsByCarTypeManuIdModelIdCriteria3(in0)
    End Function
    
    Public Function getVehicleSimplifiedSelection2(ByVal in0 As ValteTec.Service.TecdocService.VehicleSimplifiedSelection2Request) As ValteTec.Service.TecdocService.VehicleSimplifiedSelection2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getVehicleSimplifiedSelection2
        ' VehicleSimplifiedSelection2Request also feeds getVehicleSimplifiedSelection3, but the
        ' two operations return different response types.
        Return MyBase.Channel.getVehicleSimplifiedSelection2(in0)
    End Function
    
    ''' <summary>
    ''' This takes the same VehicleSimplifiedSelection2Request as
    ''' getVehicleSimplifiedSelection2, while getVehicleSimplifiedSelection4 takes
    ''' VehicleSimplifiedSelectionRequest. A change to either request type therefore reaches
    ''' every operation that takes it, and the number in an operation name does not match the
    ''' number in its request type.
    ''' </summary>
    Public Function getVehicleSimplifiedSelection3(ByVal in0 As ValteTec.Service.TecdocService.VehicleSimplifiedSelection2Request) As ValteTec.Service.TecdocService.VehicleSimplifiedSelection3Response Implements ValteTec.Service.TecdocService.TecdocToCat.getVehicleSimplifiedSelection3
        ' The call is the same pass-through as the others. Only the reply type,
        ' VehicleSimplifiedSelection3Response, tells this operation apart from the 2 form when
        ' both are given one request object.
        Return MyBase.Channel.getVehicleSimplifiedSelection3(in0)
    End Function
    
    Public Function getVehicleSimplifiedSelection4(ByVal in0 As ValteTec.Service.TecdocService.VehicleSimplifiedSelectionRequest) As ValteTec.Service.TecdocService.VehicleSimplifiedSelection4Response Implements ValteTec.Service.TecdocService.TecdocToCat.getVehicleSimplifiedSelection4
        ' The request type has no number, while the operation and its response carry 4.
        Return MyBase.Channel.getVehicleSimplifiedSelection4(in0)
    End Function
    
    Public Function getVehicleIdsByKTypeNumber(ByVal in0 As ValteTec.Service.TecdocService.VehicleIdsByKTypeNumberRequest) As ValteTec.Service.TecdocService.VehicleIdsByKTypeNumberResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getVehicleIdsByKTypeNumber
        ' KTypeNumber lookup has one form here, with its own request and response types.
        Return MyBase.Channel.getVehicleIdsByKTypeNumber(in0)
    End Function
    
    Public Function getVehicleIdsByMotor(ByVal in0 As ValteTec.Service.TecdocService.VehicleIdsByMotorRequest) As ValteTec.Service.TecdocService.VehicleIdsByMotorResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getVehicleIdsByMotor
        ' getVehicleIdsByMotor and getVehicleIdsByMotor2 each have their own numbered request and
        ' response. Neither shares a type with the other.
        Return MyBase.Channel.getVehicleIdsByMotor(in0)
    End Function
    
    Public Function getVehicleIdsByMotor2(ByVal in0 As ValteTec.Service.TecdocService.VehicleIdsByMotor2Request) As ValteTec.Service.TecdocService.VehicleIdsByMotor2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getVehicleIdsByMotor2
        ' The 2 form is a separate wire operation, so the service can treat it differently from
        ' the unnumbered one even when the request fields look alike.
        Return MyBase.Channel.getVehicleIdsByMotor2(in0)
    End Function
    
    Public Function getVehicleIdsByMark(ByVal in0 As ValteTec.Service.TecdocService.VehicleIdsByMarkRequest) As ValteTec.Service.TecdocService.VehicleIdsByMarkResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getVehicleIdsByMark
        ' VehicleIdsByMarkRequest is used only here. getMarkById, further down, has its own
        ' request and response types.
        Return MyBase.Channel.getVehicleIdsByMark(in0)
    End Function
    
    Public Function getVehicleIdsByVendorId(ByVal in0 As ValteTec.Service.TecdocService.VehicleIdsByVendorIdRequest) As ValteTec.Service.TecdocService.VehicleIdsByVendorIdResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getVehicleIdsByVendorId
        ' This unnumbered VendorId form and the 2 form below follow the same split into separate
        ' request and response types as getVehicleIdsByMotor.
        Return MyBase.Channel.getVehicleIdsByVendorId(in0)
    End Function
    
    Public Function getVehicleIdsByVendorId2(ByVal in0 As ValteTec.Service.TecdocService.VehicleIdsByVendorId2Request) As ValteTec.Service.TecdocService.VehicleIdsByVendorId2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getVehicleIdsByVendorId2
        ' This returns VehicleIdsByVendorId2Response, which no other operation in this class
        ' returns.
        Return MyBase.Channel.getVehicleIdsByVendorId2(in0)
    End Function
    
    ''' <summary>
    ''' The request type carries 2 while the operation and its response carry 3. Any change to
    ''' VehicleIdsByKeyNumberPlates2Request applies to this call.
    ''' </summary>
    Public Function getVehicleIdsByKeyNumberPlates3(ByVal in0 As ValteTec.Service.TecdocService.VehicleIdsByKeyNumberPlates2Request) As ValteTec.Service.TecdocService.VehicleIdsByKeyNumberPlates3Response Implements ValteTec.Service.TecdocService.TecdocToCat.getVehicleIdsByKeyNumberPlates3
        ' KeyNumberPlates has only this 3 operation here, with no 2 operation beside it, even
        ' though its request type carries 2.
        Return MyBase.Channel.getVehicleIdsByKeyNumberPlates3(in0)
    End Function
    
    Public Function getVehicleByIds(ByVal in0 As ValteTec.Service.TecdocService.VehicleByIdsRequest) As ValteTec.Service.TecdocService.VehicleByIdsResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getVehicleByIds
        ' The request type here is VehicleByIdsRequest. getVehicleByIdsStringList sends a
        ' different request type but shares this reply.
        Return MyBase.Channel.getVehicleByIds(in0)
    End Function
    
    ''' <summary>
    ''' The StringList variant returns the same VehicleByIdsResponse as getVehicleByIds. Only
    ''' the request shape differs, so one result handler covers both.
    ''' </summary>
    Public Function getVehicleByIdsStringList(ByVal in0 As ValteTec.Service.TecdocService.VehicleByIdsStringListRequest) As ValteTec.Service.TecdocService.VehicleByIdsResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getVehicleByIdsStringList
        ' Since the reply type is shared, a change to VehicleByIdsResponse affects both this call
        ' and getVehicleByIds.
        Return MyBase.Channel.getVehicleByIdsStringList(in0)
    End Function
    
    Public Function getVehicleByIds2(ByVal in0 As ValteTec.Service.TecdocService.VehicleByIds2Request) As ValteTec.Service.TecdocService.VehicleByIds2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getVehicleByIds2
        ' The 2 family returns VehicleByIds2Response, which is not the VehicleByIdsResponse of the
        ' unnumbered family. A handler written for one family does not fit the other.
        Return MyBase.Channel.getVehicleByIds2(in0)
    End Function
    
    ''' <summary>
    ''' getVehicleByIds2, this StringList form and the Single form all return
    ''' VehicleByIds2Response.
    ''' </summary>
    Public Function getVehicleByIds2StringList(ByVal in0 As ValteTec.Service.TecdocService.VehicleByIds2StringListRequest) As ValteTec.Service.TecdocService.VehicleByIds2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getVehicleByIds2StringList
        ' Each of the three 2 forms takes its own request type: VehicleByIds2Request,
        ' VehicleByIds2StringListRequest and VehicleByIds2SingleRequest.
        Return MyBase.Channel.getVehicleByIds2StringList(in0)
    End Function
    
    Public Function getVehicleByIds2Single(ByVal in0 As ValteTec.Service.TecdocService.VehicleByIds2SingleRequest) As ValteTec.Service.TecdocService.VehicleByIds2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getVehicleByIds2Single
        ' The Single form takes VehicleByIds2SingleRequest, and its reply goes through the same
        ' VehicleByIds2Response handling as the other two.
        Return MyBase.Channel.getVehicleByIds2Single(in0)
    End Function
    
    Public Function getAxlesManufacturers2(ByVal in0 As ValteTec.Service.TecdocService.AxlesManufacturers2Request) As ValteTec.Service.TecdocService.AxlesManufacturers2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getAxlesManufacturers2
        ' AxlesManufacturers exists only in a 2 form here, and its request and response types
        ' carry the same number.
        Return MyBase.Channel.getAxlesManufacturers2(in0)
    End Function
    
    Public Function getAxleModels(ByVal in0 As ValteTec.Service.TecdocService.AxleModelsRequest) As ValteTec.Service.TecdocService.AxleModelsResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getAxleModels
        ' The axle lookups that follow (models, brake sizes, styles, types) each have a single
        ' form with their own request and response types.
        Return MyBase.Channel.getAxleModels(in0)
    End Function
    
    Public Function getAxleBrakeSizes(ByVal in0 As ValteTec.Service.TecdocService.AxleBrakeSizesRequest) As ValteTec.Service.TecdocService.AxleBrakeSizesResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getAxleBrakeSizes
        ' AxleBrakeSizesRequest and AxleBrakeSizesResponse are used by this operation alone.
        Return MyBase.Channel.getAxleBrakeSizes(in0)
    End Function
    
    Public Function getAxleStyles(ByVal in0 As ValteTec.Service.TecdocService.AxleStylesRequest) As ValteTec.Service.TecdocService.AxleStylesResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getAxleStyles
        ' AxleStylesRequest and AxleStylesResponse are used by this operation alone.
        Return MyBase.Channel.getAxleStyles(in0)
    End Function
    
    Public Function getAxleTypes(ByVal in0 As ValteTec.Service.TecdocService.AxleTypesRequest) As ValteTec.Service.TecdocService.AxleTypesResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getAxleTypes
        ' AxleTypes has its own types, which are separate from the vehicle-side
        ' getConstructionTypes and getFuelTypes.
        Return MyBase.Channel.getAxleTypes(in0)
    End Function
    
    Public Function getAxleIdByTypeManCriteria2(ByVal in0 As ValteTec.Service.TecdocService.AxleIdByTypeManCriteria2Request) As ValteTec.Service.TecdocService.AxleIdByTypeManCriteria2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getAxleIdByTypeManCriteria2
        ' Like the vehicle ModelIdCriteria pair, the axle criteria lookup comes only in 2 and 3
        ' forms, and each form has its own numbered types.
        Return MyBase.Channel.getAxleIdByTypeManCriteria2(in0)
    End Function
    
    Public Function getAxleIdByTypeManCriteria3(ByVal in0 As ValteTec.Service.TecdocService.AxleIdByTypeManCriteria3Request) As ValteTec.Service.TecdocService.AxleIdByTypeManCriteria3Response Implements ValteTec.Service.TecdocService.TecdocToCat.getAxleIdByTypeManCriteria3
        ' The 3 variant takes AxleIdByTypeManCriteria3Request. A request built for the 2 form
        ' cannot be passed here.
        Return MyBase.Channel.getAxleIdByTypeManCriteria3(in0)
    End Function
    
    Public Function getAxleKeyNumbers(ByVal in0 As ValteTec.Service.TecdocService.AxleKeyNumbersRequest) As ValteTec.Service.TecdocService.AxleKeyNumbersResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getAxleKeyNumbers
        ' AxleKeyNumbers and AxleIdByKeyNumber are separate operations with separate types. The
        ' result of one is not passed to the other anywhere in this class.
        Return MyBase.Channel.getAxleKeyNumbers(in0)
    End Function
    
    Public Function getAxleIdByKeyNumber(ByVal in0 As ValteTec.Service.TecdocService.AxleIdByKeyNumberRequest) As ValteTec.Service.TecdocService.AxleIdByKeyNumberResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getAxleIdByKeyNumber
        ' The request is handed to the channel unchanged. Any key-number format rules are
        ' enforced, if at all, by the service and not here.
        Return MyBase.Channel.getAxleIdByKeyNumber(in0)
    End Function
    
    Public Function getAxleByIds(ByVal in0 As ValteTec.Service.TecdocService.AxleByIdsRequest) As ValteTec.Service.TecdocService.AxleByIdsResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getAxleByIds
        ' getAxleByIds and its StringList form make up the unnumbered axle family. The 2 family
        ' below uses AxleByIds2Response instead.
        Return MyBase.Channel.getAxleByIds(in0)
    End Function
    
    ''' <summary>
    ''' Returns the same AxleByIdsResponse as getAxleByIds, so the same handling applies.
    ''' </summary>
    Public Function getAxleByIdsStringList(ByVal in0 As ValteTec.Service.TecdocService.AxleByIdsStringListRequest) As ValteTec.Service.TecdocService.AxleByIdsResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getAxleByIdsStringList
        ' Only the request type, AxleByIdsStringListRequest, separates this call from
        ' getAxleByIds.
        Return MyBase.Channel.getAxleByIdsStringList(in0)
    End Function
    
    Public Function getAxleByIds2(ByVal in0 As ValteTec.Service.TecdocService.AxleByIds2Request) As ValteTec.Service.TecdocService.AxleByIds2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getAxleByIds2
        ' The unnumbered and 2 families of the axle lookup return different response types, just
        ' as the vehicle families do.
        Return MyBase.Channel.getAxleByIds2(in0)
    End Function
    
    ''' <summary>
    ''' getAxleByIds2, this StringList form and the Single form all return AxleByIds2Response.
    ''' </summary>
    Public Function getAxleByIds2StringList(ByVal in0 As ValteTec.Service.TecdocService.AxleByIds2StringListRequest) As ValteTec.Service.TecdocService.AxleByIds2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getAxleByIds2StringList
        ' Each 2 form takes its own request type, here AxleByIds2StringListRequest.
        Return MyBase.Channel.getAxleByIds2StringList(in0)
    End Function
    
    Public Function getAxleByIds2Single(ByVal in0 As ValteTec.Service.TecdocService.AxleByIds2SingleRequest) As ValteTec.Service.TecdocService.AxleByIds2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getAxleByIds2Single
        ' The Single form pairs AxleByIds2SingleRequest with the same AxleByIds2Response as the
        ' other two 2 forms.
        Return MyBase.Channel.getAxleByIds2Single(in0)
    End Function
    
    Public Function getMotorManufacturers2(ByVal in0 As ValteTec.Service.TecdocService.MotorManufacturers2Request) As ValteTec.Service.TecdocService.MotorManufacturers2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getMotorManufacturers2
        ' MotorManufacturers exists only in a 2 form here, matching getAxlesManufacturers2 and
        ' getVehicleManufacturers2.
        Return MyBase.Channel.getMotorManufacturers2(in0)
    End Function
    
    Public Function getMotorIdsByManuIdCriteria(ByVal in0 As ValteTec.Service.TecdocService.MotorIdsByManuIdCriteriaRequest) As ValteTec.Service.TecdocService.MotorIdsByManuIdCriteriaResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getMotorIdsByManuIdCriteria
        ' The unnumbered and 2 forms of MotorIdsByManuIdCriteria take different request types and
        ' return different response types.
        Return MyBase.Channel.getMotorIdsByManuIdCriteria(in0)
    End Function
    
    Public Function getMotorIdsByManuIdCriteria2(ByVal in0 As ValteTec.Service.TecdocService.MotorIdsByManuIdCriteria2Request) As ValteTec.Service.TecdocService.MotorIdsByManuIdCriteria2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getMotorIdsByManuIdCriteria2
        ' This returns MotorIdsByManuIdCriteria2Response, so code reading the unnumbered reply has
        ' to be adapted to read this one.
        Return MyBase.Channel.getMotorIdsByManuIdCriteria2(in0)
    End Function
    
    Public Function getMotorsByCarTypeManuIdTerm(ByVal in0 As ValteTec.Service.TecdocService.MotorsByCarTypeManuIdTermRequest) As ValteTec.Service.TecdocService.MotorsByCarTypeManuIdTermResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getMotorsByCarTypeManuIdTerm
        ' MotorsByCarTypeManuIdTerm comes in unnumbered and 2 forms, with the same split into
        ' separate request and response types as the vehicle Term lookups.
        Return MyBase.Channel.getMotorsByCarTypeManuIdTerm(in0)
    End Function
    
    Public Function getMotorsByCarTypeManuIdTerm2(ByVal in0 As ValteTec.Service.TecdocService.MotorsByCarTypeManuIdTerm2Request) As ValteTec.Service.TecdocService.MotorsByCarTypeManuIdTerm2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getMotorsByCarTypeManuIdTerm2
        ' The 2 form is its own wire operation with MotorsByCarTypeManuIdTerm2Request and
        ' MotorsByCarTypeManuIdTerm2Response.
        Return MyBase.Channel.getMotorsByCarTypeManuIdTerm2(in0)
    End Function
    
    Public Function getEngineIdsByTecDocEngineNo(ByVal in0 As ValteTec.Service.TecdocService.EngineIdsByTecDocEngineNoRequest) As ValteTec.Service.TecdocService.EngineIdsByTecDocEngineNoResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getEngineIdsByTecDocEngineNo
        ' EngineIdsByTecDocEngineNo has one form here and uses its own request and response types.
        ' None of them are shared with the Motor operations.
        Return MyBase.Channel.getEngineIdsByTecDocEngineNo(in0)
    End Function
    
    Public Function getMotorByIds(ByVal in0 As ValteTec.Service.TecdocService.MotorByIdsRequest) As ValteTec.Service.TecdocService.MotorByIdsResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getMotorByIds
        ' getMotorByIds and its StringList form make up the unnumbered motor family, mirroring
        ' getVehicleByIds and getAxleByIds.
        Return MyBase.Channel.getMotorByIds(in0)
    End Function
    
    ''' <summary>
    ''' Returns the same MotorByIdsResponse as getMotorByIds.
    ''' </summary>
    Public Function getMotorByIdsStringList(ByVal in0 As ValteTec.Service.TecdocService.MotorByIdsStringListRequest) As ValteTec.Service.TecdocService.MotorByIdsResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getMotorByIdsStringList
        ' Only the request type, MotorByIdsStringListRequest, separates this call from
        ' getMotorByIds.
        Return MyBase.Channel.getMotorByIdsStringList(in0)
    End Function
    
    Public Function getMotorByIds2(ByVal in0 As ValteTec.Service.TecdocService.MotorByIds2Request) As ValteTec.Service.TecdocService.MotorByIds2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getMotorByIds2
        ' The 2 family returns MotorByIds2Response, which is separate from the unnumbered family's
        ' MotorByIdsResponse.
        Return MyBase.Channel.getMotorByIds2(in0)
    End Function
    
    ''' <summary>
    ''' getMotorByIds2, this StringList form and the Single form all return MotorByIds2Response.
    ''' </summary>
    Public Function getMotorByIds2StringList(ByVal in0 As ValteTec.Service.TecdocService.MotorByIds2StringListRequest) As ValteTec.Service.TecdocService.MotorByIds2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getMotorByIds2StringList
        ' The StringList 2 form takes MotorByIds2StringListRequest.
        Return MyBase.Channel.getMotorByIds2StringList(in0)
    End Function
    
    Public Function getMotorByIds2Single(ByVal in0 As ValteTec.Service.TecdocService.MotorByIds2SingleRequest) As ValteTec.Service.TecdocService.MotorByIds2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getMotorByIds2Single
        ' The Single 2 form takes MotorByIds2SingleRequest and reports through the shared
        ' MotorByIds2Response.
        Return MyBase.Channel.getMotorByIds2Single(in0)
    End Function
    
    Public Function getVendorIds(ByVal in0 As ValteTec.Service.TecdocService.VendorIdsRequest) As ValteTec.Service.TecdocService.VendorIdsResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getVendorIds
        ' getVendorIds and getVendorIds2 keep separate request and response types. Choosing
        ' between them changes what is built and what is read.
        Return MyBase.Channel.getVendorIds(in0)
    End Function
    
    Public Function getVendorIds2(ByVal in0 As ValteTec.Service.TecdocService.VendorIds2Request) As ValteTec.Service.TecdocService.VendorIds2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getVendorIds2
        ' VendorIds2Response is returned only by this operation.
        Return MyBase.Channel.getVendorIds2(in0)
    End Function
    
    Public Function getMarkById(ByVal in0 As ValteTec.Service.TecdocService.MarkByIdRequest) As ValteTec.Service.TecdocService.MarkByIdResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getMarkById
        ' MarkByIdRequest and MarkByIdResponse are used only here.
        Return MyBase.Channel.getMarkById(in0)
    End Function
    
    Public Function getShortCuts2(ByVal in0 As ValteTec.Service.TecdocService.ShortCuts2Request) As ValteTec.Service.TecdocService.ShortCuts2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getShortCuts2
        ' The unlinked short-cut lookup takes ShortCuts2Request. getLinkedShortCuts sends
        ' LinkedShortCutsRequest but reads back this same response type.
        Return MyBase.Channel.getShortCuts2(in0)
    End Function
    
    ''' <summary>
    ''' Returns ShortCuts2Response, the same type as getShortCuts2, so the linked and unlinked
    ''' lookups share one result shape.
    ''' </summary>
    Public Function getLinkedShortCuts(ByVal in0 As ValteTec.Service.TecdocService.LinkedShortCutsRequest) As ValteTec.Service.TecdocService.ShortCuts2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getLinkedShortCuts
        ' The request type has no number, while the shared response carries 2.
        Return MyBase.Channel.getLinkedShortCuts(in0)
    End Function
    
    Public Function getChildNodesAllLinkingTarget2(ByVal in0 As ValteTec.Service.TecdocService.ChildNodesAllLinkingTarget2Request) As ValteTec.Service.TecdocService.ChildNodesAllLinkingTarget2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getChildNodesAllLinkingTarget2
        ' getChildNodesAllLinkingTarget2 and getLinkedChildNodesAllLinkingTarget take different
        ' request types, and each goes through the channel as its own operation.
        Return MyBase.Channel.getChildNodesAllLinkingTarget2(in0)
    End Function
    
    ''' <summary>
    ''' Returns ChildNodesAllLinkingTarget2Response, shared with getChildNodesAllLinkingTarget2.
    ''' </summary>
    Public Function getLinkedChildNodesAllLinkingTarget(ByVal in0 As ValteTec.Service.TecdocService.LinkedChildNodesAllLinkingTargetRequest) As ValteTec.Service.TecdocService.ChildNodesAllLinkingTarget2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getLinkedChildNodesAllLinkingTarget
        ' This request, LinkedChildNodesAllLinkingTargetRequest, has no number, unlike the 2
        ' response it reads back.
        Return MyBase.Channel.getLinkedChildNodesAllLinkingTarget(in0)
    End Function
    
    Public Function getChildNodesAllLinkingTargetShortCut2(ByVal in0 As ValteTec.Service.TecdocService.ChildNodesAllLinkingTargetShortCut2Request) As ValteTec.Service.TecdocService.ChildNodesAllLinkingTargetShortCut2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getChildNodesAllLinkingTargetShortCut2
        ' The ShortCut variant has its own request and response types, separate from those of
        ' getChildNodesAllLinkingTarget2.
        Return MyBase.Channel.getChildNodesAllLinkingTargetShortCut2(in0)
    End Function
    
    ''' <summary>
    ''' Returns ChildNodesAllLinkingTargetShortCut2Response, shared with
    ''' getChildNodesAllLinkingTargetShortCut2.
    ''' </summary>
    Public Function getLinkedChildNodesAllLinkingTargetShortCut(ByVal in0 As ValteTec.Service.TecdocService.LinkedChildNodesAllLinkingTargetShortCutRequest) As ValteTec.Service.TecdocService.ChildNodesAllLinkingTargetShortCut2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getLinkedChildNodesAllLinkingTargetShortCut
        ' As with the other Linked operations, only the request type differs from the unlinked 2
        ' operation.
        Return MyBase.Channel.getLinkedChildNodesAllLinkingTargetShortCut(in0)
    End Function
    
    Public Function getChildNodesPattern(ByVal in0 As ValteTec.Service.TecdocService.ChildNodesPatternRequest) As ValteTec.Service.TecdocService.ChildNodesPatternResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getChildNodesPattern
        ' ChildNodesPattern has one form with its own request and response types. No other tree
        ' operation here shares them.
        Return MyBase.Channel.getChildNodesPattern(in0)
    End Function
    
    Public Function getGenericArticlesByManufacturer4(ByVal in0 As ValteTec.Service.TecdocService.GenericArticlesByManufacturer4Request) As ValteTec.Service.TecdocService.GenericArticlesByManufacturer4Response Implements ValteTec.Service.TecdocService.TecdocToCat.getGenericArticlesByManufacturer4
        ' The list form takes GenericArticlesByManufacturer4Request. The request type alone
        ' decides which of the three version 4 forms is sent.
        Return MyBase.Channel.getGenericArticlesByManufacturer4(in0)
    End Function
    
    ''' <summary>
    ''' The StringList and Single variants return the same
    ''' GenericArticlesByManufacturer4Response as the list form. Version 5 has only list and
    ''' Single forms, while version 6 has all three.
    ''' </summary>
    Public Function getGenericArticlesByManufacturer4StringList(ByVal in0 As ValteTec.Service.TecdocService.GenericArticlesByManufacturer4StringListRequest) As ValteTec.Service.TecdocService.GenericArticlesByManufacturer4Response Implements ValteTec.Service.TecdocService.TecdocToCat.getGenericArticlesByManufacturer4StringList
        ' The StringList form takes GenericArticlesByManufacturer4StringListRequest.
        Return MyBase.Channel.getGenericArticlesByManufacturer4StringList(in0)
    End Function
    
    Public Function getGenericArticlesByManufacturer4Single(ByVal in0 As ValteTec.Service.TecdocService.GenericArticlesByManufacturer4SingleRequest) As ValteTec.Service.TecdocService.GenericArticlesByManufacturer4Response Implements ValteTec.Service.TecdocService.TecdocToCat.getGenericArticlesByManufacturer4Single
        ' The Single form takes GenericArticlesByManufacturer4SingleRequest.
        Return MyBase.Channel.getGenericArticlesByManufacturer4Single(in0)
    End Function
    
    Public Function getGenericArticlesByManufacturer5(ByVal in0 As ValteTec.Service.TecdocService.GenericArticlesByManufacturer5Request) As ValteTec.Service.TecdocService.GenericArticlesByManufacturer5Response Implements ValteTec.Service.TecdocService.TecdocToCat.getGenericArticlesByManufacturer5
        ' Version 5 returns GenericArticlesByManufacturer5Response, which is not the version 4
        ' response. Moving between versions changes the reply handling as well as the request.
        Return MyBase.Channel.getGenericArticlesByManufacturer5(in0)
    End Function
    
    Public Function getGenericArticlesByManufacturer5Single(ByVal in0 As ValteTec.Service.TecdocService.GenericArticlesByManufacturer5SingleRequest) As ValteTec.Service.TecdocService.GenericArticlesByManufacturer5Response Implements ValteTec.Service.TecdocService.TecdocToCat.getGenericArticlesByManufacturer5Single
        ' The Single form of version 5 shares GenericArticlesByManufacturer5Response with the list
        ' form.
        Return MyBase.Channel.getGenericArticlesByManufacturer5Single(in0)
    End Function
    
    Public Function getGenericArticlesByManufacturer6(ByVal in0 As ValteTec.Service.TecdocService.GenericArticlesByManufacturer6Request) As ValteTec.Service.TecdocService.GenericArticlesByManufacturer6Response Implements ValteTec.Service.TecdocService.TecdocToCat.getGenericArticlesByManufacturer6
        ' Version 6 pairs GenericArticlesByManufacturer6Request with
        ' GenericArticlesByManufacturer6Response.
        Return MyBase.Channel.getGenericArticlesByManufacturer6(in0)
    End Function
    
    Public Function getGenericArticlesByManufacturer6StringList(ByVal in0 As ValteTec.Service.TecdocService.GenericArticlesByManufacturer6StringListRequest) As ValteTec.Service.TecdocService.GenericArticlesByManufacturer6Response Implements ValteTec.Service.TecdocService.TecdocToCat.getGenericArticlesByManufacturer6StringList
        ' The StringList form of version 6 takes its own request type and shares the version 6
        ' response.
        Return MyBase.Channel.getGenericArticlesByManufacturer6StringList(in0)
    End Function
    
    Public Function getGenericArticlesByManufacturer6Single(ByVal in0 As ValteTec.Service.TecdocService.GenericArticlesByManufacturer6SingleRequest) As ValteTec.Service.TecdocService.GenericArticlesByManufacturer6Response Implements ValteTec.Service.TecdocService.TecdocToCat.getGenericArticlesByManufacturer6Single
        ' The Single form of version 6 likewise shares GenericArticlesByManufacturer6Response.
        Return MyBase.Channel.getGenericArticlesByManufacturer6Single(in0)
    End Function
    
    ''' <summary>
    ''' getArticlesByIds2 takes ArticlesByIdsRequest, without the 2. Its response type
    ''' ArticlesByIds2Response is also returned by getAssignedArticlesByIds2,
    ''' getDirectArticlesByIds2 and their StringList and Single variants. Code that reads this
    ''' response type serves all of them, and a change to it affects all of them.
    ''' </summary>
    Public Function getArticlesByIds2(ByVal in0 As ValteTec.Service.TecdocService.ArticlesByIdsRequest) As ValteTec.Service.TecdocService.ArticlesByIds2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getArticlesByIds2
        ' The call is a plain pass-through. Whatever ids the request holds, including none, are
        ' sent as given.
        Return MyBase.Channel.getArticlesByIds2(in0)
    End Function
    
    Public Function getArticleIds2(ByVal in0 As ValteTec.Service.TecdocService.ArticleIds2Request) As ValteTec.Service.TecdocService.ArticleIds2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getArticleIds2
        ' ArticleIds2 and ArticleIds3 are separate families. A request type from one cannot be
        ' passed to the other's operations.
        Return MyBase.Channel.getArticleIds2(in0)
    End Function
    
    ''' <summary>
    ''' getArticleIds2 and its StringList and Single forms share ArticleIds2Response, and the
    ''' same pattern holds for getArticleIds3 with ArticleIds3Response.
    ''' </summary>
    Public Function getArticleIds2StringList(ByVal in0 As ValteTec.Service.TecdocService.ArticleIds2StringListRequest) As ValteTec.Service.TecdocService.ArticleIds2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getArticleIds2StringList
        ' The StringList 2 form takes ArticleIds2StringListRequest.
        Return MyBase.Channel.getArticleIds2StringList(in0)
    End Function
    
    Public Function getArticleIds2Single(ByVal in0 As ValteTec.Service.TecdocService.ArticleIds2SingleRequest) As ValteTec.Service.TecdocService.ArticleIds2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getArticleIds2Single
        ' The Single 2 form takes ArticleIds2SingleRequest.
        Return MyBase.Channel.getArticleIds2Single(in0)
    End Function
    
    Public Function getArticleIds3(ByVal in0 As ValteTec.Service.TecdocService.ArticleIds3Request) As ValteTec.Service.TecdocService.ArticleIds3Response Implements ValteTec.Service.TecdocService.TecdocToCat.getArticleIds3
        ' The version 3 list form takes ArticleIds3Request and returns ArticleIds3Response.
        Return MyBase.Channel.getArticleIds3(in0)
    End Function
    
    Public Function getArticleIds3StringList(ByVal in0 As ValteTec.Service.TecdocService.ArticleIds3StringListRequest) As ValteTec.Service.TecdocService.ArticleIds3Response Implements ValteTec.Service.TecdocService.TecdocToCat.getArticleIds3StringList
        ' The StringList 3 form takes ArticleIds3StringListRequest.
        Return MyBase.Channel.getArticleIds3StringList(in0)
    End Function
    
    Public Function getArticleIds3Single(ByVal in0 As ValteTec.Service.TecdocService.ArticleIds3SingleRequest) As ValteTec.Service.TecdocService.ArticleIds3Response Implements ValteTec.Service.TecdocService.TecdocToCat.getArticleIds3Single
        ' The Single 3 form takes ArticleIds3SingleRequest.
        Return MyBase.Channel.getArticleIds3Single(in0)
    End Function
    
    Public Function getAssignedArticlesByIds2(ByVal in0 As ValteTec.Service.TecdocService.AssignedArticlesByIdsRequest) As ValteTec.Service.TecdocService.ArticlesByIds2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getAssignedArticlesByIds2
        ' The request type, AssignedArticlesByIdsRequest, carries no 2. In this class the Assigned
        ' family has list and Single forms only, with no StringList form.
        Return MyBase.Channel.getAssignedArticlesByIds2(in0)
    End Function
    
    Public Function getAssignedArticlesByIds2Single(ByVal in0 As ValteTec.Service.TecdocService.AssignedArticlesByIdsSingleRequest) As ValteTec.Service.TecdocService.ArticlesByIds2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getAssignedArticlesByIds2Single
        ' The Single form takes AssignedArticlesByIdsSingleRequest and returns the shared
        ' ArticlesByIds2Response.
        Return MyBase.Channel.getAssignedArticlesByIds2Single(in0)
    End Function
    
    ''' <summary>
    ''' The response type is ArticleDirectSearchAllNumbersResponse, without the 2 that the
    ''' operation and request carry.
    ''' </summary>
    Public Function getArticleDirectSearchAllNumbers2(ByVal in0 As ValteTec.Service.TecdocService.ArticleDirectSearchAllNumbers2Request) As ValteTec.Service.TecdocService.ArticleDirectSearchAllNumbersResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getArticleDirectSearchAllNumbers2
        ' ArticleDirectSearchAllNumbersResponse is returned only by this operation.
        Return MyBase.Channel.getArticleDirectSearchAllNumbers2(in0)
    End Function
    
    Public Function getDirectArticlesByIds2(ByVal in0 As ValteTec.Service.TecdocService.DirectArticlesByIdsRequest) As ValteTec.Service.TecdocService.ArticlesByIds2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getDirectArticlesByIds2
        ' The Direct family's request types (list, StringList, Single) carry no 2, while its
        ' operations and shared response do.
        Return MyBase.Channel.getDirectArticlesByIds2(in0)
    End Function
    
    Public Function getDirectArticlesByIds2StringList(ByVal in0 As ValteTec.Service.TecdocService.DirectArticlesByIdsStringListRequest) As ValteTec.Service.TecdocService.ArticlesByIds2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getDirectArticlesByIds2StringList
        ' The StringList form takes DirectArticlesByIdsStringListRequest.
        Return MyBase.Channel.getDirectArticlesByIds2StringList(in0)
    End Function
    
    Public Function getDirectArticlesByIds2Single(ByVal in0 As ValteTec.Service.TecdocService.DirectArticlesByIdsSingleRequest) As ValteTec.Service.TecdocService.ArticlesByIds2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getDirectArticlesByIds2Single
        ' The Single form takes DirectArticlesByIdsSingleRequest.
        Return MyBase.Channel.getDirectArticlesByIds2Single(in0)
    End Function
    
    Public Function getRequiredAttributes(ByVal in0 As ValteTec.Service.TecdocService.RequiredAttributesRequest) As ValteTec.Service.TecdocService.RequiredAttributesResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getRequiredAttributes
        ' RequiredAttributes has one form with its own request and response types.
        Return MyBase.Channel.getRequiredAttributes(in0)
    End Function
    
    Public Function getCriteriaAttributesByCriteriaArticles(ByVal in0 As ValteTec.Service.TecdocService.CriteriaAttributesByCriteriaArticlesRequest) As ValteTec.Service.TecdocService.CriteriaAttributesByCriteriaArticlesResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getCriteriaAttributesByCriteriaArticles
        ' The list form takes CriteriaAttributesByCriteriaArticlesRequest. The StringList and
        ' Single forms that follow each take their own request types.
        Return MyBase.Channel.getCriteriaAttributesByCriteriaArticles(in0)
    End Function
    
    ''' <summary>
    ''' The list, StringList and Single forms all return
    ''' CriteriaAttributesByCriteriaArticlesResponse.
    ''' </summary>
    Public Function getCriteriaAttributesByCriteriaArticlesStringList(ByVal in0 As ValteTec.Service.TecdocService.CriteriaAttributesByCriteriaArticlesStringListRequest) As ValteTec.Service.TecdocService.CriteriaAttributesByCriteriaArticlesResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getCriteriaAttributesByCriteriaArticlesStringList
        ' Only the request type separates this call from the list form.
        Return MyBase.Channel.getCriteriaAttributesByCriteriaArticlesStringList(in0)
    End Function
    
    Public Function getCriteriaAttributesByCriteriaArticlesSingle(ByVal in0 As ValteTec.Service.TecdocService.CriteriaAttributesByCriteriaArticlesSingleRequest) As ValteTec.Service.TecdocService.CriteriaAttributesByCriteriaArticlesResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getCriteriaAttributesByCriteriaArticlesSingle
        ' The Single form takes CriteriaAttributesByCriteriaArticlesSingleRequest.
        Return MyBase.Channel.getCriteriaAttributesByCriteriaArticlesSingle(in0)
    End Function
    
    Public Function getCriteriaFilterArticlesByValues(ByVal in0 As ValteTec.Service.TecdocService.CriteriaFilterArticlesByValuesRequest) As ValteTec.Service.TecdocService.CriteriaFilterArticlesByValuesResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getCriteriaFilterArticlesByValues
        ' The plain filter family starts here with CriteriaFilterArticlesByValuesRequest.
        Return MyBase.Channel.getCriteriaFilterArticlesByValues(in0)
    End Function
    
    ''' <summary>
    ''' The plain, Numeric and Interval filter families each have list, StringList and Single
    ''' forms. Within a family all three share one response type, but the three families use
    ''' three different response types.
    ''' </summary>
    Public Function getCriteriaFilterArticlesByValuesStringList(ByVal in0 As ValteTec.Service.TecdocService.CriteriaFilterArticlesByValuesStringListRequest) As ValteTec.Service.TecdocService.CriteriaFilterArticlesByValuesResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getCriteriaFilterArticlesByValuesStringList
        ' The StringList form of the plain family takes
        ' CriteriaFilterArticlesByValuesStringListRequest.
        Return MyBase.Channel.getCriteriaFilterArticlesByValuesStringList(in0)
    End Function
    
    Public Function getCriteriaFilterArticlesByValuesSingle(ByVal in0 As ValteTec.Service.TecdocService.CriteriaFilterArticlesByValuesSingleRequest) As ValteTec.Service.TecdocService.CriteriaFilterArticlesByValuesResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getCriteriaFilterArticlesByValuesSingle
        ' The Single form of the plain family takes CriteriaFilterArticlesByValuesSingleRequest.
        Return MyBase.Channel.getCriteriaFilterArticlesByValuesSingle(in0)
    End Function
    
    Public Function getCriteriaFilterArticlesByValuesNumeric(ByVal in0 As ValteTec.Service.TecdocService.CriteriaFilterArticlesByValuesNumericRequest) As ValteTec.Service.TecdocService.CriteriaFilterArticlesByValuesNumericResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getCriteriaFilterArticlesByValuesNumeric
        ' The Numeric family returns CriteriaFilterArticlesByValuesNumericResponse. Handling
        ' written for the plain family's response does not read it.
        Return MyBase.Channel.getCriteriaFilterArticlesByValuesNumeric(in0)
    End Function
    
    Public Function getCriteriaFilterArticlesByValuesNumericStringList(ByVal in0 As ValteTec.Service.TecdocService.CriteriaFilterArticlesByValuesNumericStringListRequest) As ValteTec.Service.TecdocService.CriteriaFilterArticlesByValuesNumericResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getCriteriaFilterArticlesByValuesNumericStringList
        ' The StringList form of the Numeric family takes its own Numeric StringList request type.
        Return MyBase.Channel.getCriteriaFilterArticlesByValuesNumericStringList(in0)
    End Function
    
    Public Function getCriteriaFilterArticlesByValuesNumericSingle(ByVal in0 As ValteTec.Service.TecdocService.CriteriaFilterArticlesByValuesNumericSingleRequest) As ValteTec.Service.TecdocService.CriteriaFilterArticlesByValuesNumericResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getCriteriaFilterArticlesByValuesNumericSingle
        ' The Single form of the Numeric family shares the Numeric response.
        Return MyBase.Channel.getCriteriaFilterArticlesByValuesNumericSingle(in0)
    End Function
    
    Public Function getCriteriaFilterArticlesByValuesInterval(ByVal in0 As ValteTec.Service.TecdocService.CriteriaFilterArticlesByValuesIntervalRequest) As ValteTec.Service.TecdocService.CriteriaFilterArticlesByValuesIntervalResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getCriteriaFilterArticlesByValuesInterval
        ' The Interval family returns CriteriaFilterArticlesByValuesIntervalResponse, the third of
        ' the filter response types.
        Return MyBase.Channel.getCriteriaFilterArticlesByValuesInterval(in0)
    End Function
    
    Public Function getCriteriaFilterArticlesByValuesIntervalStringList(ByVal in0 As ValteTec.Service.TecdocService.CriteriaFilterArticlesByValuesIntervalStringListRequest) As ValteTec.Service.TecdocService.CriteriaFilterArticlesByValuesIntervalResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getCriteriaFilterArticlesByValuesIntervalStringList
        ' The StringList form of the Interval family takes its own Interval StringList request
        ' type.
        Return MyBase.Channel.getCriteriaFilterArticlesByValuesIntervalStringList(in0)
    End Function
    
    Public Function getCriteriaFilterArticlesByValuesIntervalSingle(ByVal in0 As ValteTec.Service.TecdocService.CriteriaFilterArticlesByValuesIntervalSingleRequest) As ValteTec.Service.TecdocService.CriteriaFilterArticlesByValuesIntervalResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getCriteriaFilterArticlesByValuesIntervalSingle
        ' The Single form of the Interval family shares the Interval response.
        Return MyBase.Channel.getCriteriaFilterArticlesByValuesIntervalSingle(in0)
    End Function
    
    ''' <summary>
    ''' Any reply above the binding's MaxReceivedMessageSize fails the whole call, with no
    ''' partial result returned.
    ''' </summary>
    Public Function getArticleDocuments(ByVal in0 As ValteTec.Service.TecdocService.ArticleDocumentsRequest) As ValteTec.Service.TecdocService.ArticleDocumentsResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getArticleDocuments
        Return MyBase.Channel.getArticleDocuments(in0)
    End Function
    
    Public Function getThumbnailByArticleId(ByVal in0 As ValteTec.Service.TecdocService.ThumbnailByArticleIdRequest) As ValteTec.Service.TecdocService.ThumbnailByArticleIdResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getThumbnailByArticleId
        ' ThumbnailByArticleIdResponse is returned only by this operation. Like every reply here,
        ' it is subject to the binding's MaxReceivedMessageSize.
        Return MyBase.Channel.getThumbnailByArticleId(in0)
    End Function
    
    ''' <summary>
    ''' The operation carries 2 but takes the plain CsgDocumentDataByArticleIdRequest.
    ''' </summary>
    Public Function getCsgDocumentDataByArticleId2(ByVal in0 As ValteTec.Service.TecdocService.CsgDocumentDataByArticleIdRequest) As ValteTec.Service.TecdocService.CsgDocumentDataByArticleId2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getCsgDocumentDataByArticleId2
        ' The reply type is CsgDocumentDataByArticleId2Response, so the 2 appears on the operation
        ' and its response but not on the request.
        Return MyBase.Channel.getCsgDocumentDataByArticleId2(in0)
    End Function
    
    Public Function getCsgDocumentsByArticleId(ByVal in0 As ValteTec.Service.TecdocService.CsgDocumentsByArticleIdRequest) As ValteTec.Service.TecdocService.CsgDocumentsByArticleIdResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getCsgDocumentsByArticleId
        ' getCsgDocumentsByArticleId and getCsgDocumentDataByArticleId2 are separate operations
        ' with separate request and response types.
        Return MyBase.Channel.getCsgDocumentsByArticleId(in0)
    End Function
    
    Public Function getCoordinatesByArticleDocument(ByVal in0 As ValteTec.Service.TecdocService.CoordinatesByArticleDocumentRequest) As ValteTec.Service.TecdocService.CoordinatesByArticleDocumentResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getCoordinatesByArticleDocument
        ' CoordinatesByArticleDocumentRequest and its response are used only by this operation.
        Return MyBase.Channel.getCoordinatesByArticleDocument(in0)
    End Function
    
    Public Function getArticleDocumentsByDocId(ByVal in0 As ValteTec.Service.TecdocService.ArticleDocumentsByDocIdRequest) As ValteTec.Service.TecdocService.ArticleDocumentsByDocIdResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getArticleDocumentsByDocId
        ' ArticleDocumentsByDocIdResponse is a different type from ArticleDocumentsResponse, so
        ' handling written for getArticleDocuments cannot be reused here as it stands.
        Return MyBase.Channel.getArticleDocumentsByDocId(in0)
    End Function
    
    Public Function getArticleHasAccessoryList(ByVal in0 As ValteTec.Service.TecdocService.ArticleHasAccessoryListRequest) As ValteTec.Service.TecdocService.ArticleHasAccessoryListResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getArticleHasAccessoryList
        ' getArticleHasAccessoryList and getArticleAccessoryList4 take different request types and
        ' return different responses.
        Return MyBase.Channel.getArticleHasAccessoryList(in0)
    End Function
    
    ''' <summary>
    ''' Takes the plain ArticleAccessoryListRequest and returns ArticleAccessoryList4Response.
    ''' </summary>
    Public Function getArticleAccessoryList4(ByVal in0 As ValteTec.Service.TecdocService.ArticleAccessoryListRequest) As ValteTec.Service.TecdocService.ArticleAccessoryList4Response Implements ValteTec.Service.TecdocService.TecdocToCat.getArticleAccessoryList4
        Return MyBase.Channel.getArticleAccessoryList4(in0)
    End Function
    
    Public Function getArticlePartList2(ByVal in0 As ValteTec.Service.TecdocService.ArticlePartList2Request) As ValteTec.Service.TecdocService.ArticlePartList2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getArticlePartList2
        ' ArticlePartList has only a 2 form here, and its request and response types carry the
        ' same number.
        Return MyBase.Channel.getArticlePartList2(in0)
    End Function
    
    ''' <summary>
    ''' Returns ArticleLinkedAllLinkingTargetResponse, without the 2 in the operation and
    ''' request names.
    ''' </summary>
    Public Function getArticleLinkedAllLinkingTarget2(ByVal in0 As ValteTec.Service.TecdocService.ArticleLinkedAllLinkingTarget2Request) As ValteTec.Service.TecdocService.ArticleLinkedAllLinkingTargetResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getArticleLinkedAllLinkingTarget2
        Return MyBase.Channel.getArticleLinkedAllLinkingTarget2(in0)
    End Function
    
    Public Function getArticleLinkedAllLinkingTargetManufacturer(ByVal in0 As ValteTec.Service.TecdocService.ArticleLinkedAllLinkingTargetManufacturerRequest) As ValteTec.Service.TecdocService.ArticleLinkedAllLinkingTargetManufacturerResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getArticleLinkedAllLinkingTargetManufacturer
        ' The Manufacturer variant has its own request and response types, separate from
        ' getArticleLinkedAllLinkingTarget2.
        Return MyBase.Channel.getArticleLinkedAllLinkingTargetManufacturer(in0)
    End Function
    
    Public Function getArticleLinkedAllLinkingTargetsByIds2(ByVal in0 As ValteTec.Service.TecdocService.ArticleLinkedAllLinkingTargetsByIds2Request) As ValteTec.Service.TecdocService.ArticleLinkedAllLinkingTargetsByIds2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getArticleLinkedAllLinkingTargetsByIds2
        ' The ByIds2 lookup has list and Single forms here, with no StringList form.
        Return MyBase.Channel.getArticleLinkedAllLinkingTargetsByIds2(in0)
    End Function
    
    ''' <summary>
    ''' Returns the same ArticleLinkedAllLinkingTargetsByIds2Response as
    ''' getArticleLinkedAllLinkingTargetsByIds2.
    ''' </summary>
    Public Function getArticleLinkedAllLinkingTargetsByIds2Single(ByVal in0 As ValteTec.Service.TecdocService.ArticleLinkedAllLinkingTargetsByIds2SingleRequest) As ValteTec.Service.TecdocService.ArticleLinkedAllLinkingTargetsByIds2Response Implements ValteTec.Service.TecdocService.TecdocToCat.getArticleLinkedAllLinkingTargetsByIds2Single
        ' The Single form takes ArticleLinkedAllLinkingTargetsByIds2SingleRequest.
        Return MyBase.Channel.getArticleLinkedAllLinkingTargetsByIds2Single(in0)
    End Function
    
    Public Function getPegasusVersionInfo(ByVal in0 As ValteTec.Service.TecdocService.VersionInfoRequest) As ValteTec.Service.TecdocService.VersionInfoResponse Implements ValteTec.Service.TecdocService.TecdocToCat.getPegasusVersionInfo
        ' The request and response types, VersionInfoRequest and VersionInfoResponse, drop the
        ' Pegasus part of the operation name.
        Return MyBase.Channel.getPegasusVersionInfo(in0)
    End Function
    
    ''' <summary>
    ''' The response is only handed back to the caller. This client does not change its own
    ''' endpoint from it, so later calls keep going to the address fixed at construction.
    ''' </summary>
    Public Function addDynamicAddress(ByVal in0 As ValteTec.Service.TecdocService.DynamicAddressRequest) As ValteTec.Service.TecdocService.DynamicAddressResponse Implements ValteTec.Service.TecdocService.TecdocToCat.addDynamicAddress
        ' This is the only operation here whose name starts with add rather than get. It is still
        ' forwarded in the same way.
        Return MyBase.Channel.addDynamicAddress(in0)
    End Function
End Class
