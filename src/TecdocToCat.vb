Option Strict On
Option Explicit On


''' <summary>
''' The TecdocToCat service contract: one rpc/encoded operation for each member of
''' TecdocToCatClient. Every operation takes its request part as in0 and names its reply part
''' after itself with Return appended.
''' </summary>
<System.ServiceModel.ServiceContractAttribute([Namespace]:="http://tocinterface.cat.tecdoc.net"),  _
 System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, Use:=System.ServiceModel.OperationFormatUse.Encoded, SupportFaults:=true)>  _
Public Interface TecdocToCat
    
    ''' <summary>
    ''' Every operation here sets Action to an empty string, so each call goes out with an empty
    ''' SOAPAction. Only the rpc wrapper element, which takes the method name, tells the operations
    ''' apart on the wire, so renaming a method or its in0 parameter changes the message the service
    ''' receives. ReplyAction "*" lets the client accept a reply carrying any action. getLoad takes
    ''' no request and returns a bare Integer in getLoadReturn, with no response object to unwrap.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getLoad() As <System.ServiceModel.MessageParameterAttribute(Name:="getLoadReturn")> Integer
    
    ''' <summary>
    ''' Like getLoad, it takes no argument and returns its value, here a String, directly rather
    ''' than inside a response object. These two are the only parameterless operations in the
    ''' contract.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getTarget() As <System.ServiceModel.MessageParameterAttribute(Name:="getTargetReturn")> String
    
    ''' <summary>
    ''' Takes a LanguagesRequest and returns a LanguagesResponse. Program.Main sets lang to "en" and
    ''' walks data.array of the reply, reading languageCode and languageName from each entry.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getLanguages(ByVal in0 As ValteTec.Service.TecdocService.LanguagesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getLanguagesReturn")> ValteTec.Service.TecdocService.LanguagesResponse
    
    ''' <summary>
    ''' Because the interface sets SupportFaults, SOAP faults from this and every other operation
    ''' are read with XmlSerializer as well. CountriesRequest and CountriesResponse appear in no
    ''' other signature here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getCountries(ByVal in0 As ValteTec.Service.TecdocService.CountriesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getCountriesReturn")> ValteTec.Service.TecdocService.CountriesResponse
    
    ''' <summary>
    ''' Country groups have their own CountryGroupsRequest and CountryGroupsResponse, separate from
    ''' the getCountries types, so neither call's objects can be passed to the other.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getCountryGroups(ByVal in0 As ValteTec.Service.TecdocService.CountryGroupsRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getCountryGroupsReturn")> ValteTec.Service.TecdocService.CountryGroupsResponse
    
    ''' <summary>
    ''' Its request and response types are used by this operation alone, so a change to
    ''' KeyValuesForTraderModeRequest affects no other call in the contract.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getKeyValuesForTraderMode(ByVal in0 As ValteTec.Service.TecdocService.KeyValuesForTraderModeRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getKeyValuesForTraderModeReturn")> ValteTec.Service.TecdocService.KeyValuesForTraderModeResponse
    
    ''' <summary>
    ''' The request type is CriteriaRequest, without the 2 that the operation name and its
    ''' Criteria2Response carry. The numbering of request and response classes does not always
    ''' follow the method name.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getCriteria2(ByVal in0 As ValteTec.Service.TecdocService.CriteriaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getCriteria2Return")> ValteTec.Service.TecdocService.Criteria2Response
    
    ''' <summary>
    ''' Brands for an assortment come through a dedicated request and reply pair.
    ''' BrandsForAssortmentResponse is returned by no other operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getBrandsForAssortment(ByVal in0 As ValteTec.Service.TecdocService.BrandsForAssortmentRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getBrandsForAssortmentReturn")> ValteTec.Service.TecdocService.BrandsForAssortmentResponse
    
    ''' <summary>
    ''' The unnumbered manufacturer-info call. Its ManufacturerInfosByIdRequest cannot be sent to
    ''' getManufacturerInfosById2, which declares a separate request class.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getManufacturerInfosById(ByVal in0 As ValteTec.Service.TecdocService.ManufacturerInfosByIdRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getManufacturerInfosByIdReturn")> ValteTec.Service.TecdocService.ManufacturerInfosByIdResponse
    
    ''' <summary>
    ''' Declares ManufacturerInfosById2Request and ManufacturerInfosById2Response, both distinct
    ''' from the unnumbered call's types, so moving a caller between the two means building a new
    ''' request object.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getManufacturerInfosById2(ByVal in0 As ValteTec.Service.TecdocService.ManufacturerInfosById2Request) As <System.ServiceModel.MessageParameterAttribute(Name:="getManufacturerInfosById2Return")> ValteTec.Service.TecdocService.ManufacturerInfosById2Response
    
    ''' <summary>
    ''' Version 2 of the vehicle-manufacturer lookup. It and version 3 exist side by side, each with
    ''' its own request and reply classes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getVehicleManufacturers2(ByVal in0 As ValteTec.Service.TecdocService.VehicleManufacturers2Request) As <System.ServiceModel.MessageParameterAttribute(Name:="getVehicleManufacturers2Return")> ValteTec.Service.TecdocService.VehicleManufacturers2Response
    
    ''' <summary>
    ''' VehicleManufacturers3Request and VehicleManufacturers3Response are unique to this operation,
    ''' and nothing in this contract converts between them and the version 2 types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getVehicleManufacturers3(ByVal in0 As ValteTec.Service.TecdocService.VehicleManufacturers3Request) As <System.ServiceModel.MessageParameterAttribute(Name:="getVehicleManufacturers3Return")> ValteTec.Service.TecdocService.VehicleManufacturers3Response
    
    ''' <summary>
    ''' Returns VehicleModels2Response. The model lookup, like the manufacturer lookup above, is
    ''' offered in versions 2 and 3 with separate types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getVehicleModels2(ByVal in0 As ValteTec.Service.TecdocService.VehicleModels2Request) As <System.ServiceModel.MessageParameterAttribute(Name:="getVehicleModels2Return")> ValteTec.Service.TecdocService.VehicleModels2Response
    
    ''' <summary>
    ''' The version 3 model lookup takes VehicleModels3Request in place of the version 2 request
    ''' class, and replies with VehicleModels3Response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getVehicleModels3(ByVal in0 As ValteTec.Service.TecdocService.VehicleModels3Request) As <System.ServiceModel.MessageParameterAttribute(Name:="getVehicleModels3Return")> ValteTec.Service.TecdocService.VehicleModels3Response
    
    ''' <summary>
    ''' Axis configurations are read through AxisConfigurationsRequest and
    ''' AxisConfigurationsResponse, a pair no other operation in this contract shares.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getAxisConfigurations(ByVal in0 As ValteTec.Service.TecdocService.AxisConfigurationsRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getAxisConfigurationsReturn")> ValteTec.Service.TecdocService.AxisConfigurationsResponse
    
    ''' <summary>
    ''' Construction types follow the same single-pair pattern. ConstructionTypesResponse is carried
    ''' in getConstructionTypesReturn and returned by this method alone.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getConstructionTypes(ByVal in0 As ValteTec.Service.TecdocService.ConstructionTypesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getConstructionTypesReturn")> ValteTec.Service.TecdocService.ConstructionTypesResponse
    
    ''' <summary>
    ''' Fuel types close this group of three look-ups, each with request and reply classes of its
    ''' own rather than a bare return value.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getFuelTypes(ByVal in0 As ValteTec.Service.TecdocService.FuelTypesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getFuelTypesReturn")> ValteTec.Service.TecdocService.FuelTypesResponse
    
    ''' <summary>
    ''' Program.Main calls this with carType 1, manuId 5 and term "sprint". It then takes carId from
    ''' each returned entry to build the getVehicleByIds2 request.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getVehicleIdsByCarTypeManuIdTerm(ByVal in0 As ValteTec.Service.TecdocService.VehicleIdsByCarTypeManuIdTermRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getVehicleIdsByCarTypeManuIdTermReturn")> ValteTec.Service.TecdocService.VehicleIdsByCarTypeManuIdTermResponse
    
    ''' <summary>
    ''' The version 2 term search declares VehicleIdsByCarTypeManuIdTerm2Request, so a request built
    ''' for the unnumbered search that Program.Main uses cannot be sent here unchanged.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getVehicleIdsByCarTypeManuIdTerm2(ByVal in0 As ValteTec.Service.TecdocService.VehicleIdsByCarTypeManuIdTerm2Request) As <System.ServiceModel.MessageParameterAttribute(Name:="getVehicleIdsByCarTypeManuIdTerm2Return")> ValteTec.Service.TecdocService.VehicleIdsByCarTypeManuIdTerm2Response
    
    ''' <summary>
    ''' Criteria-based vehicle id search, version 2. It and version 3 keep distinct request classes,
    ''' so criteria must be copied over when switching versions.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getVehicleIdsByCarTypeManuIdModelIdCriteria2(ByVal in0 As ValteTec.Service.TecdocService.VehicleIdsByCarTypeManuIdModelIdCriteria2Request) As <System.ServiceModel.MessageParameterAttribute(Name:="getVehicleIdsByCarTypeManuIdModelIdCriteria2Return")> ValteTec.Service.TecdocService.VehicleIdsByCarTypeManuIdModelIdCriteria2Response
    
    ''' <summary>
    ''' Version 3 of the criteria search returns VehicleIdsByCarTypeManuIdModelIdCriteria3Response,
    ''' a class returned by no other operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getVehicleIdsByCarTypeManuIdModelIdCriteria3(ByVal in0 As ValteTec.Service.TecdocService.VehicleIdsByCarTypeManuIdModelIdCriteria3Request) As <System.ServiceModel.MessageParameterAttribute(Name:="getVehicleIdsByCarTypeManuIdModelIdCriteria3Return")> ValteTec.Service.TecdocService.VehicleIdsByCarTypeManuIdModelIdCriteria3Response
    
    ''' <summary>
    ''' Takes VehicleSimplifiedSelection2Request, the same request class that
    ''' getVehicleSimplifiedSelection3 accepts, so one filled request object can be sent to either
    ''' operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getVehicleSimplifiedSelection2(ByVal in0 As ValteTec.Service.TecdocService.VehicleSimplifiedSelection2Request) As <System.ServiceModel.MessageParameterAttribute(Name:="getVehicleSimplifiedSelection2Return")> ValteTec.Service.TecdocService.VehicleSimplifiedSelection2Response
    
    ''' <summary>
    ''' Named version 3 yet declared with VehicleSimplifiedSelection2Request. Apart from its name,
    ''' only the reply class, VehicleSimplifiedSelection3Response, sets it apart from the call
    ''' above.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getVehicleSimplifiedSelection3(ByVal in0 As ValteTec.Service.TecdocService.VehicleSimplifiedSelection2Request) As <System.ServiceModel.MessageParameterAttribute(Name:="getVehicleSimplifiedSelection3Return")> ValteTec.Service.TecdocService.VehicleSimplifiedSelection3Response
    
    ''' <summary>
    ''' Version 4 switches to the unnumbered VehicleSimplifiedSelectionRequest, so its declared
    ''' parameter type differs from the one shared by versions 2 and 3.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getVehicleSimplifiedSelection4(ByVal in0 As ValteTec.Service.TecdocService.VehicleSimplifiedSelectionRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getVehicleSimplifiedSelection4Return")> ValteTec.Service.TecdocService.VehicleSimplifiedSelection4Response
    
    ''' <summary>
    ''' Looks up vehicle ids through VehicleIdsByKTypeNumberRequest. Its reply class is used by no
    ''' other operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getVehicleIdsByKTypeNumber(ByVal in0 As ValteTec.Service.TecdocService.VehicleIdsByKTypeNumberRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getVehicleIdsByKTypeNumberReturn")> ValteTec.Service.TecdocService.VehicleIdsByKTypeNumberResponse
    
    ''' <summary>
    ''' Motor-based vehicle id search. The unnumbered and version 2 forms each declare their own
    ''' request and response, with no type shared between them.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getVehicleIdsByMotor(ByVal in0 As ValteTec.Service.TecdocService.VehicleIdsByMotorRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getVehicleIdsByMotorReturn")> ValteTec.Service.TecdocService.VehicleIdsByMotorResponse
    
    ''' <summary>
    ''' Version 2 of the motor search. Callers of getVehicleIdsByMotor have to build a
    ''' VehicleIdsByMotor2Request instead to use it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getVehicleIdsByMotor2(ByVal in0 As ValteTec.Service.TecdocService.VehicleIdsByMotor2Request) As <System.ServiceModel.MessageParameterAttribute(Name:="getVehicleIdsByMotor2Return")> ValteTec.Service.TecdocService.VehicleIdsByMotor2Response
    
    ''' <summary>
    ''' Vehicle ids by mark, with VehicleIdsByMarkRequest and VehicleIdsByMarkResponse. getMarkById
    ''' further down takes a separate MarkByIdRequest.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getVehicleIdsByMark(ByVal in0 As ValteTec.Service.TecdocService.VehicleIdsByMarkRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getVehicleIdsByMarkReturn")> ValteTec.Service.TecdocService.VehicleIdsByMarkResponse
    
    ''' <summary>
    ''' Vehicle ids by vendor id. The unnumbered and version 2 forms sit side by side with separate
    ''' type pairs.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getVehicleIdsByVendorId(ByVal in0 As ValteTec.Service.TecdocService.VehicleIdsByVendorIdRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getVehicleIdsByVendorIdReturn")> ValteTec.Service.TecdocService.VehicleIdsByVendorIdResponse
    
    ''' <summary>
    ''' Takes VehicleIdsByVendorId2Request and returns VehicleIdsByVendorId2Response, neither of
    ''' which appears in any other signature.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getVehicleIdsByVendorId2(ByVal in0 As ValteTec.Service.TecdocService.VehicleIdsByVendorId2Request) As <System.ServiceModel.MessageParameterAttribute(Name:="getVehicleIdsByVendorId2Return")> ValteTec.Service.TecdocService.VehicleIdsByVendorId2Response
    
    ''' <summary>
    ''' The only key-number-plate operation in this contract is version 3, yet it takes
    ''' VehicleIdsByKeyNumberPlates2Request. Only the response class carries the 3.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getVehicleIdsByKeyNumberPlates3(ByVal in0 As ValteTec.Service.TecdocService.VehicleIdsByKeyNumberPlates2Request) As <System.ServiceModel.MessageParameterAttribute(Name:="getVehicleIdsByKeyNumberPlates3Return")> ValteTec.Service.TecdocService.VehicleIdsByKeyNumberPlates3Response
    
    ''' <summary>
    ''' Returns VehicleByIdsResponse, the same reply class as getVehicleByIdsStringList, so code
    ''' reading vehicle details can handle both calls' results along one path.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getVehicleByIds(ByVal in0 As ValteTec.Service.TecdocService.VehicleByIdsRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getVehicleByIdsReturn")> ValteTec.Service.TecdocService.VehicleByIdsResponse
    
    ''' <summary>
    ''' Shares VehicleByIdsResponse with getVehicleByIds. Besides the name, only the request class,
    ''' VehicleByIdsStringListRequest, differs between the two operations.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getVehicleByIdsStringList(ByVal in0 As ValteTec.Service.TecdocService.VehicleByIdsStringListRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getVehicleByIdsStringListReturn")> ValteTec.Service.TecdocService.VehicleByIdsResponse
    
    ''' <summary>
    ''' Program.Main passes the carIds found by getVehicleIdsByCarTypeManuIdTerm. From each reply
    ''' entry it reads carId and the vehicleDetails manuName, modelName and typeName.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getVehicleByIds2(ByVal in0 As ValteTec.Service.TecdocService.VehicleByIds2Request) As <System.ServiceModel.MessageParameterAttribute(Name:="getVehicleByIds2Return")> ValteTec.Service.TecdocService.VehicleByIds2Response
    
    ''' <summary>
    ''' Second of three operations returning VehicleByIds2Response. It differs from getVehicleByIds2
    ''' in its request class, and a change to the shared response class touches all three.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getVehicleByIds2StringList(ByVal in0 As ValteTec.Service.TecdocService.VehicleByIds2StringListRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getVehicleByIds2StringListReturn")> ValteTec.Service.TecdocService.VehicleByIds2Response
    
    ''' <summary>
    ''' The Single form takes VehicleByIds2SingleRequest but returns the same VehicleByIds2Response
    ''' as the carIds and StringList forms.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getVehicleByIds2Single(ByVal in0 As ValteTec.Service.TecdocService.VehicleByIds2SingleRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getVehicleByIds2SingleReturn")> ValteTec.Service.TecdocService.VehicleByIds2Response
    
    ''' <summary>
    ''' Axle manufacturers, version 2. This opens the axle operations, which repeat the vehicle
    ''' layout of id searches followed by by-ids detail calls.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getAxlesManufacturers2(ByVal in0 As ValteTec.Service.TecdocService.AxlesManufacturers2Request) As <System.ServiceModel.MessageParameterAttribute(Name:="getAxlesManufacturers2Return")> ValteTec.Service.TecdocService.AxlesManufacturers2Response
    
    ''' <summary>
    ''' Axle models come from AxleModelsRequest and AxleModelsResponse, a pair tied to this single
    ''' operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getAxleModels(ByVal in0 As ValteTec.Service.TecdocService.AxleModelsRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getAxleModelsReturn")> ValteTec.Service.TecdocService.AxleModelsResponse
    
    ''' <summary>
    ''' Axle brake sizes have their own request and reply pair, used nowhere else in the contract.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getAxleBrakeSizes(ByVal in0 As ValteTec.Service.TecdocService.AxleBrakeSizesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getAxleBrakeSizesReturn")> ValteTec.Service.TecdocService.AxleBrakeSizesResponse
    
    ''' <summary>
    ''' Axle styles, like the brake sizes before it and the types after it, use one dedicated
    ''' request class and one reply class.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getAxleStyles(ByVal in0 As ValteTec.Service.TecdocService.AxleStylesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getAxleStylesReturn")> ValteTec.Service.TecdocService.AxleStylesResponse
    
    ''' <summary>
    ''' Axle types close the axle list look-ups. AxleTypesResponse is returned by this operation
    ''' only.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getAxleTypes(ByVal in0 As ValteTec.Service.TecdocService.AxleTypesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getAxleTypesReturn")> ValteTec.Service.TecdocService.AxleTypesResponse
    
    ''' <summary>
    ''' Criteria search for axle ids, version 2, with AxleIdByTypeManCriteria2Request. Version 3
    ''' below declares a separate request class.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getAxleIdByTypeManCriteria2(ByVal in0 As ValteTec.Service.TecdocService.AxleIdByTypeManCriteria2Request) As <System.ServiceModel.MessageParameterAttribute(Name:="getAxleIdByTypeManCriteria2Return")> ValteTec.Service.TecdocService.AxleIdByTypeManCriteria2Response
    
    ''' <summary>
    ''' Version 3 of the axle criteria search. Its request and response classes both carry the 3 and
    ''' are used nowhere else.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getAxleIdByTypeManCriteria3(ByVal in0 As ValteTec.Service.TecdocService.AxleIdByTypeManCriteria3Request) As <System.ServiceModel.MessageParameterAttribute(Name:="getAxleIdByTypeManCriteria3Return")> ValteTec.Service.TecdocService.AxleIdByTypeManCriteria3Response
    
    ''' <summary>
    ''' Axle key numbers come through AxleKeyNumbersRequest. getAxleIdByKeyNumber next takes its own
    ''' AxleIdByKeyNumberRequest rather than this reply class.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getAxleKeyNumbers(ByVal in0 As ValteTec.Service.TecdocService.AxleKeyNumbersRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getAxleKeyNumbersReturn")> ValteTec.Service.TecdocService.AxleKeyNumbersResponse
    
    ''' <summary>
    ''' Resolves axle ids by key number. Its reply, AxleIdByKeyNumberResponse, belongs to this
    ''' operation only.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getAxleIdByKeyNumber(ByVal in0 As ValteTec.Service.TecdocService.AxleIdByKeyNumberRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getAxleIdByKeyNumberReturn")> ValteTec.Service.TecdocService.AxleIdByKeyNumberResponse
    
    ''' <summary>
    ''' Returns AxleByIdsResponse, which it shares with getAxleByIdsStringList, mirroring the
    ''' getVehicleByIds pair.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getAxleByIds(ByVal in0 As ValteTec.Service.TecdocService.AxleByIdsRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getAxleByIdsReturn")> ValteTec.Service.TecdocService.AxleByIdsResponse
    
    ''' <summary>
    ''' String-list form of getAxleByIds. It returns the same AxleByIdsResponse and is set apart
    ''' only by taking AxleByIdsStringListRequest.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getAxleByIdsStringList(ByVal in0 As ValteTec.Service.TecdocService.AxleByIdsStringListRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getAxleByIdsStringListReturn")> ValteTec.Service.TecdocService.AxleByIdsResponse
    
    ''' <summary>
    ''' AxleByIds2Response is returned here and by the StringList and Single forms that follow, so
    ''' all three are affected together if it changes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getAxleByIds2(ByVal in0 As ValteTec.Service.TecdocService.AxleByIds2Request) As <System.ServiceModel.MessageParameterAttribute(Name:="getAxleByIds2Return")> ValteTec.Service.TecdocService.AxleByIds2Response
    
    ''' <summary>
    ''' Takes AxleByIds2StringListRequest and returns AxleByIds2Response, the reply class of
    ''' getAxleByIds2.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getAxleByIds2StringList(ByVal in0 As ValteTec.Service.TecdocService.AxleByIds2StringListRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getAxleByIds2StringListReturn")> ValteTec.Service.TecdocService.AxleByIds2Response
    
    ''' <summary>
    ''' The Single axle form, with AxleByIds2SingleRequest, again yields AxleByIds2Response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getAxleByIds2Single(ByVal in0 As ValteTec.Service.TecdocService.AxleByIds2SingleRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getAxleByIds2SingleReturn")> ValteTec.Service.TecdocService.AxleByIds2Response
    
    ''' <summary>
    ''' Motor manufacturers, version 2. It starts the motor operations, which repeat the id-search
    ''' and by-ids detail pattern of vehicles and axles.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getMotorManufacturers2(ByVal in0 As ValteTec.Service.TecdocService.MotorManufacturers2Request) As <System.ServiceModel.MessageParameterAttribute(Name:="getMotorManufacturers2Return")> ValteTec.Service.TecdocService.MotorManufacturers2Response
    
    ''' <summary>
    ''' Motor ids by ManuId and criteria. The unnumbered and version 2 forms declare separate
    ''' request classes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getMotorIdsByManuIdCriteria(ByVal in0 As ValteTec.Service.TecdocService.MotorIdsByManuIdCriteriaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getMotorIdsByManuIdCriteriaReturn")> ValteTec.Service.TecdocService.MotorIdsByManuIdCriteriaResponse
    
    ''' <summary>
    ''' Version 2 of the motor criteria search returns MotorIdsByManuIdCriteria2Response, which no
    ''' other call returns.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getMotorIdsByManuIdCriteria2(ByVal in0 As ValteTec.Service.TecdocService.MotorIdsByManuIdCriteria2Request) As <System.ServiceModel.MessageParameterAttribute(Name:="getMotorIdsByManuIdCriteria2Return")> ValteTec.Service.TecdocService.MotorIdsByManuIdCriteria2Response
    
    ''' <summary>
    ''' Motors by car type, ManuId and term. The request mirrors getVehicleIdsByCarTypeManuIdTerm in
    ''' name but is a separate class.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getMotorsByCarTypeManuIdTerm(ByVal in0 As ValteTec.Service.TecdocService.MotorsByCarTypeManuIdTermRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getMotorsByCarTypeManuIdTermReturn")> ValteTec.Service.TecdocService.MotorsByCarTypeManuIdTermResponse
    
    ''' <summary>
    ''' Version 2 of the term search for motors. It returns MotorsByCarTypeManuIdTerm2Response, not
    ''' the unnumbered reply class.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getMotorsByCarTypeManuIdTerm2(ByVal in0 As ValteTec.Service.TecdocService.MotorsByCarTypeManuIdTerm2Request) As <System.ServiceModel.MessageParameterAttribute(Name:="getMotorsByCarTypeManuIdTerm2Return")> ValteTec.Service.TecdocService.MotorsByCarTypeManuIdTerm2Response
    
    ''' <summary>
    ''' Looks up engine ids with EngineIdsByTecDocEngineNoRequest. The method says Engine where its
    ''' neighbours say Motor, and its request and response classes follow the method name.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getEngineIdsByTecDocEngineNo(ByVal in0 As ValteTec.Service.TecdocService.EngineIdsByTecDocEngineNoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getEngineIdsByTecDocEngineNoReturn")> ValteTec.Service.TecdocService.EngineIdsByTecDocEngineNoResponse
    
    ''' <summary>
    ''' Returns MotorByIdsResponse, which it shares with getMotorByIdsStringList, matching the
    ''' vehicle and axle by-ids pairs.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getMotorByIds(ByVal in0 As ValteTec.Service.TecdocService.MotorByIdsRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getMotorByIdsReturn")> ValteTec.Service.TecdocService.MotorByIdsResponse
    
    ''' <summary>
    ''' Takes MotorByIdsStringListRequest and returns the same MotorByIdsResponse as getMotorByIds.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getMotorByIdsStringList(ByVal in0 As ValteTec.Service.TecdocService.MotorByIdsStringListRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getMotorByIdsStringListReturn")> ValteTec.Service.TecdocService.MotorByIdsResponse
    
    ''' <summary>
    ''' MotorByIds2Response is shared with the StringList and Single forms below, three operations
    ''' in all.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getMotorByIds2(ByVal in0 As ValteTec.Service.TecdocService.MotorByIds2Request) As <System.ServiceModel.MessageParameterAttribute(Name:="getMotorByIds2Return")> ValteTec.Service.TecdocService.MotorByIds2Response
    
    ''' <summary>
    ''' StringList form of getMotorByIds2. It takes MotorByIds2StringListRequest and replies with
    ''' MotorByIds2Response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getMotorByIds2StringList(ByVal in0 As ValteTec.Service.TecdocService.MotorByIds2StringListRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getMotorByIds2StringListReturn")> ValteTec.Service.TecdocService.MotorByIds2Response
    
    ''' <summary>
    ''' The Single motor form ends the motor group and also returns MotorByIds2Response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getMotorByIds2Single(ByVal in0 As ValteTec.Service.TecdocService.MotorByIds2SingleRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getMotorByIds2SingleReturn")> ValteTec.Service.TecdocService.MotorByIds2Response
    
    ''' <summary>
    ''' Vendor ids, unnumbered form. getVendorIds2 declares its own request and reply, so the two
    ''' are not interchangeable.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getVendorIds(ByVal in0 As ValteTec.Service.TecdocService.VendorIdsRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getVendorIdsReturn")> ValteTec.Service.TecdocService.VendorIdsResponse
    
    ''' <summary>
    ''' Version 2 of the vendor id lookup, with VendorIds2Request and VendorIds2Response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getVendorIds2(ByVal in0 As ValteTec.Service.TecdocService.VendorIds2Request) As <System.ServiceModel.MessageParameterAttribute(Name:="getVendorIds2Return")> ValteTec.Service.TecdocService.VendorIds2Response
    
    ''' <summary>
    ''' Takes MarkByIdRequest. Its MarkByIdResponse belongs to this operation alone.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getMarkById(ByVal in0 As ValteTec.Service.TecdocService.MarkByIdRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getMarkByIdReturn")> ValteTec.Service.TecdocService.MarkByIdResponse
    
    ''' <summary>
    ''' ShortCuts2Response is returned here and by getLinkedShortCuts, so both replies are read with
    ''' one class.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getShortCuts2(ByVal in0 As ValteTec.Service.TecdocService.ShortCuts2Request) As <System.ServiceModel.MessageParameterAttribute(Name:="getShortCuts2Return")> ValteTec.Service.TecdocService.ShortCuts2Response
    
    ''' <summary>
    ''' Takes LinkedShortCutsRequest yet replies with ShortCuts2Response, the reply class of
    ''' getShortCuts2.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getLinkedShortCuts(ByVal in0 As ValteTec.Service.TecdocService.LinkedShortCutsRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getLinkedShortCutsReturn")> ValteTec.Service.TecdocService.ShortCuts2Response
    
    ''' <summary>
    ''' Child nodes for all linking targets, version 2. Its reply class is shared with
    ''' getLinkedChildNodesAllLinkingTarget.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getChildNodesAllLinkingTarget2(ByVal in0 As ValteTec.Service.TecdocService.ChildNodesAllLinkingTarget2Request) As <System.ServiceModel.MessageParameterAttribute(Name:="getChildNodesAllLinkingTarget2Return")> ValteTec.Service.TecdocService.ChildNodesAllLinkingTarget2Response
    
    ''' <summary>
    ''' Linked variant of the call above. Its own LinkedChildNodesAllLinkingTargetRequest goes in,
    ''' and ChildNodesAllLinkingTarget2Response comes back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getLinkedChildNodesAllLinkingTarget(ByVal in0 As ValteTec.Service.TecdocService.LinkedChildNodesAllLinkingTargetRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getLinkedChildNodesAllLinkingTargetReturn")> ValteTec.Service.TecdocService.ChildNodesAllLinkingTarget2Response
    
    ''' <summary>
    ''' The ShortCut2 child-node call shares ChildNodesAllLinkingTargetShortCut2Response with
    ''' getLinkedChildNodesAllLinkingTargetShortCut.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getChildNodesAllLinkingTargetShortCut2(ByVal in0 As ValteTec.Service.TecdocService.ChildNodesAllLinkingTargetShortCut2Request) As <System.ServiceModel.MessageParameterAttribute(Name:="getChildNodesAllLinkingTargetShortCut2Return")> ValteTec.Service.TecdocService.ChildNodesAllLinkingTargetShortCut2Response
    
    ''' <summary>
    ''' Linked ShortCut child-node call. It takes its own request class and returns the reply class
    ''' of the call above.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getLinkedChildNodesAllLinkingTargetShortCut(ByVal in0 As ValteTec.Service.TecdocService.LinkedChildNodesAllLinkingTargetShortCutRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getLinkedChildNodesAllLinkingTargetShortCutReturn")> ValteTec.Service.TecdocService.ChildNodesAllLinkingTargetShortCut2Response
    
    ''' <summary>
    ''' Child nodes by pattern, with ChildNodesPatternRequest and ChildNodesPatternResponse used by
    ''' this operation only.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getChildNodesPattern(ByVal in0 As ValteTec.Service.TecdocService.ChildNodesPatternRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getChildNodesPatternReturn")> ValteTec.Service.TecdocService.ChildNodesPatternResponse
    
    ''' <summary>
    ''' First of three version 4 generic-article calls. It, the StringList form and the Single form
    ''' all return GenericArticlesByManufacturer4Response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getGenericArticlesByManufacturer4(ByVal in0 As ValteTec.Service.TecdocService.GenericArticlesByManufacturer4Request) As <System.ServiceModel.MessageParameterAttribute(Name:="getGenericArticlesByManufacturer4Return")> ValteTec.Service.TecdocService.GenericArticlesByManufacturer4Response
    
    ''' <summary>
    ''' StringList form of version 4. It takes GenericArticlesByManufacturer4StringListRequest and
    ''' replies with the shared version 4 response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getGenericArticlesByManufacturer4StringList(ByVal in0 As ValteTec.Service.TecdocService.GenericArticlesByManufacturer4StringListRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getGenericArticlesByManufacturer4StringListReturn")> ValteTec.Service.TecdocService.GenericArticlesByManufacturer4Response
    
    ''' <summary>
    ''' Single form of version 4. A change to GenericArticlesByManufacturer4Response reaches this
    ''' call and the two before it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getGenericArticlesByManufacturer4Single(ByVal in0 As ValteTec.Service.TecdocService.GenericArticlesByManufacturer4SingleRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getGenericArticlesByManufacturer4SingleReturn")> ValteTec.Service.TecdocService.GenericArticlesByManufacturer4Response
    
    ''' <summary>
    ''' Version 5 has two forms, this one and Single, both returning
    ''' GenericArticlesByManufacturer5Response. Unlike versions 4 and 6, it has no StringList form
    ''' in this contract.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getGenericArticlesByManufacturer5(ByVal in0 As ValteTec.Service.TecdocService.GenericArticlesByManufacturer5Request) As <System.ServiceModel.MessageParameterAttribute(Name:="getGenericArticlesByManufacturer5Return")> ValteTec.Service.TecdocService.GenericArticlesByManufacturer5Response
    
    ''' <summary>
    ''' Single form of version 5, with GenericArticlesByManufacturer5SingleRequest.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getGenericArticlesByManufacturer5Single(ByVal in0 As ValteTec.Service.TecdocService.GenericArticlesByManufacturer5SingleRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getGenericArticlesByManufacturer5SingleReturn")> ValteTec.Service.TecdocService.GenericArticlesByManufacturer5Response
    
    ''' <summary>
    ''' Version 6 returns to three forms, each replying with GenericArticlesByManufacturer6Response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getGenericArticlesByManufacturer6(ByVal in0 As ValteTec.Service.TecdocService.GenericArticlesByManufacturer6Request) As <System.ServiceModel.MessageParameterAttribute(Name:="getGenericArticlesByManufacturer6Return")> ValteTec.Service.TecdocService.GenericArticlesByManufacturer6Response
    
    ''' <summary>
    ''' StringList form of version 6, taking GenericArticlesByManufacturer6StringListRequest as its
    ''' request.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getGenericArticlesByManufacturer6StringList(ByVal in0 As ValteTec.Service.TecdocService.GenericArticlesByManufacturer6StringListRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getGenericArticlesByManufacturer6StringListReturn")> ValteTec.Service.TecdocService.GenericArticlesByManufacturer6Response
    
    ''' <summary>
    ''' Single form of version 6, which closes the generic-article group.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getGenericArticlesByManufacturer6Single(ByVal in0 As ValteTec.Service.TecdocService.GenericArticlesByManufacturer6SingleRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getGenericArticlesByManufacturer6SingleReturn")> ValteTec.Service.TecdocService.GenericArticlesByManufacturer6Response
    
    ''' <summary>
    ''' Named version 2 but typed with the unnumbered ArticlesByIdsRequest. Program.Main sends
    ''' articleIds 9101 and 9102 and reads articleId and the directArticle articleNo and articleName
    ''' from each entry. ArticlesByIds2Response is returned by six operations here: this one, both
    ''' getAssignedArticlesByIds2 forms and all three getDirectArticlesByIds2 forms.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getArticlesByIds2(ByVal in0 As ValteTec.Service.TecdocService.ArticlesByIdsRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getArticlesByIds2Return")> ValteTec.Service.TecdocService.ArticlesByIds2Response
    
    ''' <summary>
    ''' Article ids, version 2. With its StringList and Single forms, it shares ArticleIds2Response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getArticleIds2(ByVal in0 As ValteTec.Service.TecdocService.ArticleIds2Request) As <System.ServiceModel.MessageParameterAttribute(Name:="getArticleIds2Return")> ValteTec.Service.TecdocService.ArticleIds2Response
    
    ''' <summary>
    ''' Takes ArticleIds2StringListRequest and replies with ArticleIds2Response, like
    ''' getArticleIds2.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getArticleIds2StringList(ByVal in0 As ValteTec.Service.TecdocService.ArticleIds2StringListRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getArticleIds2StringListReturn")> ValteTec.Service.TecdocService.ArticleIds2Response
    
    ''' <summary>
    ''' Single form of the version 2 article id search, which also returns ArticleIds2Response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getArticleIds2Single(ByVal in0 As ValteTec.Service.TecdocService.ArticleIds2SingleRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getArticleIds2SingleReturn")> ValteTec.Service.TecdocService.ArticleIds2Response
    
    ''' <summary>
    ''' Version 3 of the article id search repeats the three-form layout, with ArticleIds3Response
    ''' as the shared reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getArticleIds3(ByVal in0 As ValteTec.Service.TecdocService.ArticleIds3Request) As <System.ServiceModel.MessageParameterAttribute(Name:="getArticleIds3Return")> ValteTec.Service.TecdocService.ArticleIds3Response
    
    ''' <summary>
    ''' StringList form of version 3, with ArticleIds3StringListRequest.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getArticleIds3StringList(ByVal in0 As ValteTec.Service.TecdocService.ArticleIds3StringListRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getArticleIds3StringListReturn")> ValteTec.Service.TecdocService.ArticleIds3Response
    
    ''' <summary>
    ''' Single form of version 3. ArticleIds3Response also serves the two calls above.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getArticleIds3Single(ByVal in0 As ValteTec.Service.TecdocService.ArticleIds3SingleRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getArticleIds3SingleReturn")> ValteTec.Service.TecdocService.ArticleIds3Response
    
    ''' <summary>
    ''' Assigned articles take AssignedArticlesByIdsRequest but reply with ArticlesByIds2Response,
    ''' the same class that getArticlesByIds2 returns.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getAssignedArticlesByIds2(ByVal in0 As ValteTec.Service.TecdocService.AssignedArticlesByIdsRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getAssignedArticlesByIds2Return")> ValteTec.Service.TecdocService.ArticlesByIds2Response
    
    ''' <summary>
    ''' Single form of the assigned-article call, also replying with ArticlesByIds2Response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getAssignedArticlesByIds2Single(ByVal in0 As ValteTec.Service.TecdocService.AssignedArticlesByIdsSingleRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getAssignedArticlesByIds2SingleReturn")> ValteTec.Service.TecdocService.ArticlesByIds2Response
    
    ''' <summary>
    ''' The request class carries the 2, but the reply class ArticleDirectSearchAllNumbersResponse
    ''' does not. That reply class is returned by this operation only.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getArticleDirectSearchAllNumbers2(ByVal in0 As ValteTec.Service.TecdocService.ArticleDirectSearchAllNumbers2Request) As <System.ServiceModel.MessageParameterAttribute(Name:="getArticleDirectSearchAllNumbers2Return")> ValteTec.Service.TecdocService.ArticleDirectSearchAllNumbersResponse
    
    ''' <summary>
    ''' Direct articles by ids, replying with ArticlesByIds2Response like the assigned and plain
    ''' by-ids calls.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getDirectArticlesByIds2(ByVal in0 As ValteTec.Service.TecdocService.DirectArticlesByIdsRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getDirectArticlesByIds2Return")> ValteTec.Service.TecdocService.ArticlesByIds2Response
    
    ''' <summary>
    ''' StringList form of the direct-article call, with DirectArticlesByIdsStringListRequest.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getDirectArticlesByIds2StringList(ByVal in0 As ValteTec.Service.TecdocService.DirectArticlesByIdsStringListRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getDirectArticlesByIds2StringListReturn")> ValteTec.Service.TecdocService.ArticlesByIds2Response
    
    ''' <summary>
    ''' Single form of the direct-article call, the last of the six operations returning
    ''' ArticlesByIds2Response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getDirectArticlesByIds2Single(ByVal in0 As ValteTec.Service.TecdocService.DirectArticlesByIdsSingleRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getDirectArticlesByIds2SingleReturn")> ValteTec.Service.TecdocService.ArticlesByIds2Response
    
    ''' <summary>
    ''' Required attributes come from RequiredAttributesRequest and RequiredAttributesResponse,
    ''' which no other operation uses.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getRequiredAttributes(ByVal in0 As ValteTec.Service.TecdocService.RequiredAttributesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getRequiredAttributesReturn")> ValteTec.Service.TecdocService.RequiredAttributesResponse
    
    ''' <summary>
    ''' Criteria attributes by criteria articles. With its StringList and Single forms, it returns
    ''' CriteriaAttributesByCriteriaArticlesResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getCriteriaAttributesByCriteriaArticles(ByVal in0 As ValteTec.Service.TecdocService.CriteriaAttributesByCriteriaArticlesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getCriteriaAttributesByCriteriaArticlesReturn")> ValteTec.Service.TecdocService.CriteriaAttributesByCriteriaArticlesResponse
    
    ''' <summary>
    ''' StringList form, taking CriteriaAttributesByCriteriaArticlesStringListRequest.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getCriteriaAttributesByCriteriaArticlesStringList(ByVal in0 As ValteTec.Service.TecdocService.CriteriaAttributesByCriteriaArticlesStringListRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getCriteriaAttributesByCriteriaArticlesStringListReturn")> ValteTec.Service.TecdocService.CriteriaAttributesByCriteriaArticlesResponse
    
    ''' <summary>
    ''' Single form. The three criteria-attribute calls change together with their shared reply
    ''' class.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getCriteriaAttributesByCriteriaArticlesSingle(ByVal in0 As ValteTec.Service.TecdocService.CriteriaAttributesByCriteriaArticlesSingleRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getCriteriaAttributesByCriteriaArticlesSingleReturn")> ValteTec.Service.TecdocService.CriteriaAttributesByCriteriaArticlesResponse
    
    ''' <summary>
    ''' Criteria filter by values. This family and the Numeric and Interval families below each come
    ''' in plain, StringList and Single forms, with one reply class per family.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getCriteriaFilterArticlesByValues(ByVal in0 As ValteTec.Service.TecdocService.CriteriaFilterArticlesByValuesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getCriteriaFilterArticlesByValuesReturn")> ValteTec.Service.TecdocService.CriteriaFilterArticlesByValuesResponse
    
    ''' <summary>
    ''' StringList form of the value filter, returning CriteriaFilterArticlesByValuesResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getCriteriaFilterArticlesByValuesStringList(ByVal in0 As ValteTec.Service.TecdocService.CriteriaFilterArticlesByValuesStringListRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getCriteriaFilterArticlesByValuesStringListReturn")> ValteTec.Service.TecdocService.CriteriaFilterArticlesByValuesResponse
    
    ''' <summary>
    ''' Single form of the value filter, with CriteriaFilterArticlesByValuesSingleRequest.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getCriteriaFilterArticlesByValuesSingle(ByVal in0 As ValteTec.Service.TecdocService.CriteriaFilterArticlesByValuesSingleRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getCriteriaFilterArticlesByValuesSingleReturn")> ValteTec.Service.TecdocService.CriteriaFilterArticlesByValuesResponse
    
    ''' <summary>
    ''' Numeric family of the criteria filter. CriteriaFilterArticlesByValuesNumericResponse is
    ''' returned by all three of its forms.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getCriteriaFilterArticlesByValuesNumeric(ByVal in0 As ValteTec.Service.TecdocService.CriteriaFilterArticlesByValuesNumericRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getCriteriaFilterArticlesByValuesNumericReturn")> ValteTec.Service.TecdocService.CriteriaFilterArticlesByValuesNumericResponse
    
    ''' <summary>
    ''' Numeric StringList form, taking CriteriaFilterArticlesByValuesNumericStringListRequest.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getCriteriaFilterArticlesByValuesNumericStringList(ByVal in0 As ValteTec.Service.TecdocService.CriteriaFilterArticlesByValuesNumericStringListRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getCriteriaFilterArticlesByValuesNumericStringListReturn")> ValteTec.Service.TecdocService.CriteriaFilterArticlesByValuesNumericResponse
    
    ''' <summary>
    ''' Numeric Single form, with CriteriaFilterArticlesByValuesNumericSingleRequest.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getCriteriaFilterArticlesByValuesNumericSingle(ByVal in0 As ValteTec.Service.TecdocService.CriteriaFilterArticlesByValuesNumericSingleRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getCriteriaFilterArticlesByValuesNumericSingleReturn")> ValteTec.Service.TecdocService.CriteriaFilterArticlesByValuesNumericResponse
    
    ''' <summary>
    ''' Interval family of the criteria filter. Its three forms share
    ''' CriteriaFilterArticlesByValuesIntervalResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getCriteriaFilterArticlesByValuesInterval(ByVal in0 As ValteTec.Service.TecdocService.CriteriaFilterArticlesByValuesIntervalRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getCriteriaFilterArticlesByValuesIntervalReturn")> ValteTec.Service.TecdocService.CriteriaFilterArticlesByValuesIntervalResponse
    
    ''' <summary>
    ''' Interval StringList form, taking CriteriaFilterArticlesByValuesIntervalStringListRequest.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getCriteriaFilterArticlesByValuesIntervalStringList(ByVal in0 As ValteTec.Service.TecdocService.CriteriaFilterArticlesByValuesIntervalStringListRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getCriteriaFilterArticlesByValuesIntervalStringListReturn")> ValteTec.Service.TecdocService.CriteriaFilterArticlesByValuesIntervalResponse
    
    ''' <summary>
    ''' Interval Single form, the last of the criteria-filter operations.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getCriteriaFilterArticlesByValuesIntervalSingle(ByVal in0 As ValteTec.Service.TecdocService.CriteriaFilterArticlesByValuesIntervalSingleRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getCriteriaFilterArticlesByValuesIntervalSingleReturn")> ValteTec.Service.TecdocService.CriteriaFilterArticlesByValuesIntervalResponse
    
    ''' <summary>
    ''' Article documents through ArticleDocumentsRequest. getArticleDocumentsByDocId further down
    ''' uses separate request and reply classes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getArticleDocuments(ByVal in0 As ValteTec.Service.TecdocService.ArticleDocumentsRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getArticleDocumentsReturn")> ValteTec.Service.TecdocService.ArticleDocumentsResponse
    
    ''' <summary>
    ''' Thumbnail by article id, with ThumbnailByArticleIdRequest and ThumbnailByArticleIdResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getThumbnailByArticleId(ByVal in0 As ValteTec.Service.TecdocService.ThumbnailByArticleIdRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getThumbnailByArticleIdReturn")> ValteTec.Service.TecdocService.ThumbnailByArticleIdResponse
    
    ''' <summary>
    ''' Takes the unnumbered CsgDocumentDataByArticleIdRequest but returns
    ''' CsgDocumentDataByArticleId2Response. The 2 in the name applies only to the reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getCsgDocumentDataByArticleId2(ByVal in0 As ValteTec.Service.TecdocService.CsgDocumentDataByArticleIdRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getCsgDocumentDataByArticleId2Return")> ValteTec.Service.TecdocService.CsgDocumentDataByArticleId2Response
    
    ''' <summary>
    ''' Csg documents by article id, a separate request and reply pair from the Csg document-data
    ''' call above.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getCsgDocumentsByArticleId(ByVal in0 As ValteTec.Service.TecdocService.CsgDocumentsByArticleIdRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getCsgDocumentsByArticleIdReturn")> ValteTec.Service.TecdocService.CsgDocumentsByArticleIdResponse
    
    ''' <summary>
    ''' Coordinates by article document, with a request and reply pair of its own.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getCoordinatesByArticleDocument(ByVal in0 As ValteTec.Service.TecdocService.CoordinatesByArticleDocumentRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getCoordinatesByArticleDocumentReturn")> ValteTec.Service.TecdocService.CoordinatesByArticleDocumentResponse
    
    ''' <summary>
    ''' Article documents by document id. Its reply class differs from the ArticleDocumentsResponse
    ''' of getArticleDocuments.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getArticleDocumentsByDocId(ByVal in0 As ValteTec.Service.TecdocService.ArticleDocumentsByDocIdRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getArticleDocumentsByDocIdReturn")> ValteTec.Service.TecdocService.ArticleDocumentsByDocIdResponse
    
    ''' <summary>
    ''' Takes ArticleHasAccessoryListRequest, a different class from the one
    ''' getArticleAccessoryList4 takes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getArticleHasAccessoryList(ByVal in0 As ValteTec.Service.TecdocService.ArticleHasAccessoryListRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getArticleHasAccessoryListReturn")> ValteTec.Service.TecdocService.ArticleHasAccessoryListResponse
    
    ''' <summary>
    ''' Version 4 by name, but the request is the unnumbered ArticleAccessoryListRequest. Only
    ''' ArticleAccessoryList4Response carries the 4.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getArticleAccessoryList4(ByVal in0 As ValteTec.Service.TecdocService.ArticleAccessoryListRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getArticleAccessoryList4Return")> ValteTec.Service.TecdocService.ArticleAccessoryList4Response
    
    ''' <summary>
    ''' Article part list, version 2, with ArticlePartList2Request and ArticlePartList2Response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getArticlePartList2(ByVal in0 As ValteTec.Service.TecdocService.ArticlePartList2Request) As <System.ServiceModel.MessageParameterAttribute(Name:="getArticlePartList2Return")> ValteTec.Service.TecdocService.ArticlePartList2Response
    
    ''' <summary>
    ''' Takes ArticleLinkedAllLinkingTarget2Request but returns the unnumbered
    ''' ArticleLinkedAllLinkingTargetResponse, the reverse of the numbering in getArticlesByIds2.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getArticleLinkedAllLinkingTarget2(ByVal in0 As ValteTec.Service.TecdocService.ArticleLinkedAllLinkingTarget2Request) As <System.ServiceModel.MessageParameterAttribute(Name:="getArticleLinkedAllLinkingTarget2Return")> ValteTec.Service.TecdocService.ArticleLinkedAllLinkingTargetResponse
    
    ''' <summary>
    ''' The manufacturer form of the linked linking-target call, with
    ''' ArticleLinkedAllLinkingTargetManufacturerRequest and its matching response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getArticleLinkedAllLinkingTargetManufacturer(ByVal in0 As ValteTec.Service.TecdocService.ArticleLinkedAllLinkingTargetManufacturerRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getArticleLinkedAllLinkingTargetManufacturerReturn")> ValteTec.Service.TecdocService.ArticleLinkedAllLinkingTargetManufacturerResponse
    
    ''' <summary>
    ''' Linked linking targets by ids, version 2. It and its Single form return
    ''' ArticleLinkedAllLinkingTargetsByIds2Response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getArticleLinkedAllLinkingTargetsByIds2(ByVal in0 As ValteTec.Service.TecdocService.ArticleLinkedAllLinkingTargetsByIds2Request) As <System.ServiceModel.MessageParameterAttribute(Name:="getArticleLinkedAllLinkingTargetsByIds2Return")> ValteTec.Service.TecdocService.ArticleLinkedAllLinkingTargetsByIds2Response
    
    ''' <summary>
    ''' Single form of the call above. This pair has no StringList form in this contract.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getArticleLinkedAllLinkingTargetsByIds2Single(ByVal in0 As ValteTec.Service.TecdocService.ArticleLinkedAllLinkingTargetsByIds2SingleRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getArticleLinkedAllLinkingTargetsByIds2SingleReturn")> ValteTec.Service.TecdocService.ArticleLinkedAllLinkingTargetsByIds2Response
    
    ''' <summary>
    ''' Takes VersionInfoRequest and returns VersionInfoResponse. Because the method name is the rpc
    ''' wrapper element, renaming getPegasusVersionInfo changes the call the service receives.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function getPegasusVersionInfo(ByVal in0 As ValteTec.Service.TecdocService.VersionInfoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="getPegasusVersionInfoReturn")> ValteTec.Service.TecdocService.VersionInfoResponse
    
    ''' <summary>
    ''' The only operation whose name starts with add rather than get. It sends
    ''' DynamicAddressRequest and reads DynamicAddressResponse from addDynamicAddressReturn.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    Function addDynamicAddress(ByVal in0 As ValteTec.Service.TecdocService.DynamicAddressRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="addDynamicAddressReturn")> ValteTec.Service.TecdocService.DynamicAddressResponse
End Interface
