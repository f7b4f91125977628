Imports System.ServiceModel
Imports ValteTec.Service.TecdocService
Imports Xunit

' Each test calls the stand-in through TecdocToCatClient.
Public Class TecdocToCatClientTests
    Implements IClassFixture(Of StandInFixture)

    ''' <summary>
    ''' xUnit creates one StandInFixture for the whole class and disposes it after the last test, so
    ''' every test here talks to the same running service and sees the state earlier tests left on
    ''' it. Each test still gets its own client, because xUnit builds a new instance of this class
    ''' per test.
    ''' </summary>
    Private ReadOnly fixture As StandInFixture
    Private ReadOnly client As TecdocToCatClient

    Public Sub New(ByVal fixture As StandInFixture)
        Me.fixture = fixture
        client = fixture.NewClient()
    End Sub

    ' The named field of every row in the reply, joined by commas.
    Private Shared Function Column(ByVal reply As Object, ByVal field As String) As String
        ' The reply is typed Object, so data.array is resolved late at run time and each row's
        ' field is read by reflection. Values are joined in the order the service returned them,
        ' so tests check order as well as content. Rows with brandNo 10 and 20 give "10,20", and
        ' an empty array gives "". A field name the row type lacks makes GetProperty return
        ' Nothing, and the GetValue call then throws.
        Return String.Join(",", CType(reply.data.array, Object()).Select(Function(row) row.GetType().GetProperty(field).GetValue(row)))
    End Function

    <Fact>
    Public Sub ConnectsOnABindingAndAddress_ConfigurationConstructorsAreNotSupported()
        ' "tests" is the target name the fixture gave StandIn, so a match shows the client reached
        ' that service through the constructor taking a binding and an address. Each of the
        ' constructors below that would read endpoint configuration throws
        ' PlatformNotSupportedException instead.
        Assert.Equal("tests", client.getTarget())
        Assert.Throws(Of PlatformNotSupportedException)(Function() New TecdocToCatClient())
        Assert.Throws(Of PlatformNotSupportedException)(Function() New TecdocToCatClient("endpoint"))
        Assert.Throws(Of PlatformNotSupportedException)(Function() New TecdocToCatClient("endpoint", fixture.Url))
        Assert.Throws(Of PlatformNotSupportedException)(Function() New TecdocToCatClient("endpoint", New EndpointAddress(fixture.Url)))
    End Sub

    <Fact>
    Public Sub ServiceStatus()
        ' Each getLoad call raises the count by one, so the second read is the first plus one.
        ' xUnit runs the tests of one class one after another, so no other call can land between
        ' the two reads on the shared service.
        Dim load = client.getLoad()
        Assert.Equal(load + 1, client.getLoad())
        Assert.Equal("tests", client.getTarget())
        ' The expected version is read from the assembly that holds StandIn, which is the version
        ' the service reports, so this test does not change when that version does.
        Assert.Equal(GetType(TecdocStandIn.StandIn).Assembly.GetName().Version.ToString(),
                     Column(client.getPegasusVersionInfo(New VersionInfoRequest()), "versionNo"))
    End Sub

    <Fact>
    Public Sub RegisteredAddressesComeBackAsTheWholeList()
        ' Addresses stay registered on the shared service, and each reply lists all of them in the
        ' order added: after a, only "a"; after b, "a,b". This holds only while no other test here
        ' registers addresses; a second run against the same service would see the earlier
        ' entries.
        Assert.Equal("http://127.0.0.1:1/a", Column(client.addDynamicAddress(New DynamicAddressRequest With {.address = "http://127.0.0.1:1/a"}), "address"))
        Assert.Equal("http://127.0.0.1:1/a,http://127.0.0.1:1/b", Column(client.addDynamicAddress(New DynamicAddressRequest With {.address = "http://127.0.0.1:1/b"}), "address"))
    End Sub

    <Fact>
    Public Sub ReferenceLists()
        ' lang picks the language of the names: "en" gives English names, while "de" below gives
        ' German ones such as Europa and Pkw.
        Assert.Equal("German,English", Column(client.getLanguages(New LanguagesRequest With {.lang = "en"}), "languageName"))
        Assert.Equal("DE,AT", Column(client.getCountries(New CountriesRequest With {.lang = "en"}), "countryCode"))
        Assert.Equal("Europa", Column(client.getCountryGroups(New CountryGroupsRequest With {.lang = "de"}), "countryGroupName"))
        Assert.Equal("Pkw", Column(client.getKeyValuesForTraderMode(New KeyValuesForTraderModeRequest With {.lang = "de", .keyTableId = 1}), "keyDescription"))
        Assert.Equal("Diameter,Width", Column(client.getCriteria2(New CriteriaRequest With {.lang = "en"}), "attrName"))
        ' An empty request returns every brand, 10 and 20. The two manufacturer-info calls then
        ' look up one brand each by number: 20 is in Graz and 10 in Bremen.
        Assert.Equal("10,20", Column(client.getBrandsForAssortment(New BrandsForAssortmentRequest()), "brandNo"))
        Assert.Equal("Graz", Column(client.getManufacturerInfosById(New ManufacturerInfosByIdRequest With {.brandNo = 20}), "city"))
        Assert.Equal("Bremen", Column(client.getManufacturerInfosById2(New ManufacturerInfosById2Request With {.brandNo = 10}), "city"))
    End Sub

    <Fact>
    Public Sub VehicleSelectionLists()
        ' carType filters manufacturers: 1 gives 5 and 6, and 2 gives 7. manuId then narrows the
        ' models: 5 leads to model 50 and 6 to model 60. These ids feed the vehicle searches
        ' below.
        Assert.Equal("5,6", Column(client.getVehicleManufacturers2(New VehicleManufacturers2Request With {.carType = 1}), "manuId"))
        Assert.Equal("7", Column(client.getVehicleManufacturers3(New VehicleManufacturers3Request With {.carType = 2}), "manuId"))
        Assert.Equal("50", Column(client.getVehicleModels2(New VehicleModels2Request With {.carType = 1, .manuId = 5}), "modelId"))
        Assert.Equal("60", Column(client.getVehicleModels3(New VehicleModels3Request With {.carType = 1, .manuId = 6}), "modelId"))
        Assert.Equal("4x2,6x4", Column(client.getAxisConfigurations(New AxisConfigurationsRequest With {.lang = "en"}), "axisConfigName"))
        Assert.Equal("Saloon,Estate", Column(client.getConstructionTypes(New ConstructionTypesRequest With {.lang = "en"}), "constructionTypeName"))
        Assert.Equal("Petrol,Diesel", Column(client.getFuelTypes(New FuelTypesRequest With {.lang = "en"}), "fuelTypeName"))
    End Sub

    <Fact>
    Public Sub VehicleSearch()
        ' The terms differ in letter case from names seen elsewhere (Alpine Sprint, mark City), so
        ' these replies show that term search ignores case. manuId keeps the results to that
        ' manufacturer's vehicles.
        Assert.Equal("1001,1002", Column(client.getVehicleIdsByCarTypeManuIdTerm(New VehicleIdsByCarTypeManuIdTermRequest With {.carType = 1, .manuId = 5, .term = "sprint"}), "carId"))
        Assert.Equal("1003", Column(client.getVehicleIdsByCarTypeManuIdTerm2(New VehicleIdsByCarTypeManuIdTerm2Request With {.carType = 1, .manuId = 6, .term = "CITY"}), "carId"))
        ' Both criteria searches stay inside model 50 of manufacturer 5: fuel type 22 with
        ' construction type 12 leaves only 1002, while 21 with 11 leaves only 1001.
        Assert.Equal("1002", Column(client.getVehicleIdsByCarTypeManuIdModelIdCriteria2(New VehicleIdsByCarTypeManuIdModelIdCriteria2Request With {.carType = 1, .manuId = 5, .modelId = 50, .fuelTypeId = 22, .constructionTypeId = 12}), "carId"))
        Assert.Equal("1001", Column(client.getVehicleIdsByCarTypeManuIdModelIdCriteria3(New VehicleIdsByCarTypeManuIdModelIdCriteria3Request With {.carType = 1, .manuId = 5, .modelId = 50, .fuelTypeId = 21, .constructionTypeId = 11}), "carId"))
        ' Simplified selection returns every vehicle of the model: 50 holds 1001 and 1002, and 60
        ' holds 1003. Version 3 takes the same request type as version 2.
        Assert.Equal("1001,1002", Column(client.getVehicleSimplifiedSelection2(New VehicleSimplifiedSelection2Request With {.carType = 1, .manuId = 5, .modelId = 50}), "carId"))
        Assert.Equal("1003", Column(client.getVehicleSimplifiedSelection3(New VehicleSimplifiedSelection2Request With {.carType = 1, .manuId = 6, .modelId = 60}), "carId"))
        Assert.Equal("1001,1002", Column(client.getVehicleSimplifiedSelection4(New VehicleSimplifiedSelectionRequest With {.carType = 1, .manuId = 5, .modelId = 50}), "carId"))
        ' Each lookup maps one number to its vehicles: motor 300 to 1001 and 301 to 1002; mark 400
        ' and vendor 500 to 1001 and 1002; vendor 501, K-type 9003 and key number 0588-ABC to
        ' 1003.
        Assert.Equal("1003", Column(client.getVehicleIdsByKTypeNumber(New VehicleIdsByKTypeNumberRequest With {.kTypeNumber = 9003}), "carId"))
        Assert.Equal("1002", Column(client.getVehicleIdsByMotor(New VehicleIdsByMotorRequest With {.motorId = 301}), "carId"))
        Assert.Equal("1001", Column(client.getVehicleIdsByMotor2(New VehicleIdsByMotor2Request With {.motorId = 300}), "carId"))
        Assert.Equal("1001,1002", Column(client.getVehicleIdsByMark(New VehicleIdsByMarkRequest With {.markId = 400}), "carId"))
        Assert.Equal("1003", Column(client.getVehicleIdsByVendorId(New VehicleIdsByVendorIdRequest With {.vendorId = 501}), "carId"))
        Assert.Equal("1001,1002", Column(client.getVehicleIdsByVendorId2(New VehicleIdsByVendorId2Request With {.vendorId = 500}), "carId"))
        Assert.Equal("1003", Column(client.getVehicleIdsByKeyNumberPlates3(New VehicleIdsByKeyNumberPlates2Request With {.keyNumber = "0588-ABC"}), "carId"))
    End Sub

    <Fact>
    Public Sub VehicleDetailsWithNestedParts()
        ' The reply follows the requested ids, 1001 then 1003, so typeName reads "1.4,1.0". The
        ' StringList versions take the same ids as strings.
        Assert.Equal("1.4,1.0", Column(client.getVehicleByIds(New VehicleByIdsRequest With {.carIds = {1001, 1003}}), "typeName"))
        Assert.Equal("2.0 D", Column(client.getVehicleByIdsStringList(New VehicleByIdsStringListRequest With {.carIds = {"1002"}}), "typeName"))
        Assert.Equal("1003", Column(client.getVehicleByIds2StringList(New VehicleByIds2StringListRequest With {.carIds = {"1003"}}), "carId"))
        Assert.Equal("1002", Column(client.getVehicleByIds2Single(New VehicleByIds2SingleRequest With {.carId = 1002}), "carId"))
        ' Single asserts that the reply holds exactly one vehicle, and each nested list below is
        ' checked the same way, so an extra or missing record fails the test. Motor code AL14 and
        ' axle model AW 9t also come back from the motor and axle calls.
        Dim vehicle = client.getVehicleByIds2(New VehicleByIds2Request With {.carIds = {1001}}).data.array.Single()
        Assert.Equal("Alpine Sprint", vehicle.vehicleDetails.modelName)
        Assert.Equal(66, vehicle.vehicleDetails2.powerKW)
        Assert.Equal("Alpine Sprint 1.4 Saloon", vehicle.vehicleTerms.term)
        Assert.Equal("AW 9t", vehicle.axles.array.Single().axleModel)
        Assert.Equal("short cab", vehicle.cabs.array.Single().cabName)
        Assert.Equal("AL14", vehicle.motorCodes.array.Single().motorCode)
        Assert.Equal("Saloon", vehicle.secondaryTypes.array.Single().subTypeDescription)
        Assert.Equal(2500, vehicle.wheelBases.array.Single().wheelbase)
    End Sub

    <Fact>
    Public Sub Axles()
        ' Axle 7001 is type 31 from manufacturer 80, model 800, key number AK-1. Axle 7002 is type
        ' 32 from manufacturer 81, model 810, key number AK-2. Every lookup below lands on one or
        ' both of them.
        Assert.Equal("80,81", Column(client.getAxlesManufacturers2(New AxlesManufacturers2Request()), "manuId"))
        Assert.Equal("810", Column(client.getAxleModels(New AxleModelsRequest With {.manuId = 81}), "modelId"))
        Assert.Equal("420x180", Column(client.getAxleBrakeSizes(New AxleBrakeSizesRequest With {.lang = "en"}), "brakeSizeName"))
        Assert.Equal("Rigid axle", Column(client.getAxleStyles(New AxleStylesRequest With {.lang = "en"}), "axleStyleName"))
        Assert.Equal("31,32", Column(client.getAxleTypes(New AxleTypesRequest With {.lang = "en"}), "axleTypeId"))
        Assert.Equal("7001", Column(client.getAxleIdByTypeManCriteria2(New AxleIdByTypeManCriteria2Request With {.axleTypeId = 31, .manuId = 80, .modelId = 800}), "axleId"))
        Assert.Equal("7002", Column(client.getAxleIdByTypeManCriteria3(New AxleIdByTypeManCriteria3Request With {.axleTypeId = 32, .manuId = 81, .modelId = 810}), "axleId"))
        Assert.Equal("AK-2", Column(client.getAxleKeyNumbers(New AxleKeyNumbersRequest With {.axleId = 7002}), "keyNumber"))
        Assert.Equal("7001", Column(client.getAxleIdByKeyNumber(New AxleIdByKeyNumberRequest With {.keyNumber = "AK-1"}), "axleId"))
        Assert.Equal("7001,7002", Column(client.getAxleByIds(New AxleByIdsRequest With {.axleIds = {7001, 7002}}), "axleId"))
        Assert.Equal("7002", Column(client.getAxleByIdsStringList(New AxleByIdsStringListRequest With {.axleIds = {"7002"}}), "axleId"))
        Assert.Equal("AW 9t", Column(client.getAxleByIds2(New AxleByIds2Request With {.axleIds = {7001}}), "modelName"))
        Assert.Equal("7001,7002", Column(client.getAxleByIds2StringList(New AxleByIds2StringListRequest With {.axleIds = {"7001", "7002"}}), "axleId"))
        Assert.Equal("7002", Column(client.getAxleByIds2Single(New AxleByIds2SingleRequest With {.axleId = 7002}), "axleId"))
    End Sub

    <Fact>
    Public Sub Motors()
        ' Motor manufacturers 5 and 6 share ids with the vehicle manufacturers. Motors 300 (AL14)
        ' and 301 (AL20D) belong to 5, and motor 302 (BC10) to 6.
        Assert.Equal("5,6", Column(client.getMotorManufacturers2(New MotorManufacturers2Request()), "manuId"))
        Assert.Equal("300", Column(client.getMotorIdsByManuIdCriteria(New MotorIdsByManuIdCriteriaRequest With {.manuId = 5, .motorCode = "AL14"}), "motorId"))
        Assert.Equal("302", Column(client.getMotorIdsByManuIdCriteria2(New MotorIdsByManuIdCriteria2Request With {.manuId = 6, .motorCode = "BC10"}), "motorId"))
        ' Term 20d matches motor code AL20D despite the case difference. E-30 matches the two
        ' motors of manufacturer 5; motor 302, whose engine number E-302 also contains it, is left
        ' out by manuId 5.
        Assert.Equal("301", Column(client.getMotorsByCarTypeManuIdTerm(New MotorsByCarTypeManuIdTermRequest With {.carType = 1, .manuId = 5, .term = "20d"}), "motorId"))
        Assert.Equal("300,301", Column(client.getMotorsByCarTypeManuIdTerm2(New MotorsByCarTypeManuIdTerm2Request With {.carType = 1, .manuId = 5, .term = "E-30"}), "motorId"))
        Assert.Equal("302", Column(client.getEngineIdsByTecDocEngineNo(New EngineIdsByTecDocEngineNoRequest With {.engineNo = "E-302"}), "motorId"))
        Assert.Equal("AL14,BC10", Column(client.getMotorByIds(New MotorByIdsRequest With {.motorIds = {300, 302}}), "motorCode"))
        Assert.Equal("AL20D", Column(client.getMotorByIdsStringList(New MotorByIdsStringListRequest With {.motorIds = {"301"}}), "motorCode"))
        Assert.Equal("300", Column(client.getMotorByIds2(New MotorByIds2Request With {.motorIds = {300}}), "motorId"))
        Assert.Equal("302", Column(client.getMotorByIds2StringList(New MotorByIds2StringListRequest With {.motorIds = {"302"}}), "motorId"))
        Assert.Equal("301", Column(client.getMotorByIds2Single(New MotorByIds2SingleRequest With {.motorId = 301}), "motorId"))
    End Sub

    <Fact>
    Public Sub VendorsAndMarks()
        ' Both vendor calls take an empty request and return the same two vendors, once as ids and
        ' once as names.
        Assert.Equal("500,501", Column(client.getVendorIds(New VendorIdsRequest()), "vendorId"))
        Assert.Equal("North Vendor,South Vendor", Column(client.getVendorIds2(New VendorIds2Request()), "vendorName"))
        Assert.Equal("City", Column(client.getMarkById(New MarkByIdRequest With {.markId = 401}), "markName"))
    End Sub

    <Fact>
    Public Sub AssemblyGroups()
        ' Brakes appears twice because rows come back as the service sends them and Column does
        ' not drop repeats, so duplicates are part of the expected value.
        Assert.Equal("Brakes,Filters,Brakes", Column(client.getShortCuts2(New ShortCuts2Request()), "shortCutName"))
        Assert.Equal("1", Column(client.getLinkedShortCuts(New LinkedShortCutsRequest With {.linkingTargetId = 1003}), "shortCutId"))
        ' Node 101 is listed twice under parent 100 in the unlinked call, while the call linked to
        ' vehicle 1001 returns 101 and 102 once each.
        Assert.Equal("101,102,101", Column(client.getChildNodesAllLinkingTarget2(New ChildNodesAllLinkingTarget2Request With {.parentNodeId = 100}), "assemblyGroupNodeId"))
        Assert.Equal("101,102", Column(client.getLinkedChildNodesAllLinkingTarget(New LinkedChildNodesAllLinkingTargetRequest With {.linkingTargetId = 1001, .parentNodeId = 100}), "assemblyGroupNodeId"))
        Assert.Equal("201", Column(client.getChildNodesAllLinkingTargetShortCut2(New ChildNodesAllLinkingTargetShortCut2Request With {.shortCutId = 2, .parentNodeId = 200}), "assemblyGroupNodeId"))
        Assert.Equal("101", Column(client.getLinkedChildNodesAllLinkingTargetShortCut(New LinkedChildNodesAllLinkingTargetShortCutRequest With {.linkingTargetId = 1003, .shortCutId = 1, .parentNodeId = 100}), "assemblyGroupNodeId"))
        ' Pattern DISC matches Brake discs, so the pattern search ignores letter case and matches
        ' part of a name.
        Assert.Equal("Brake discs", Column(client.getChildNodesPattern(New ChildNodesPatternRequest With {.pattern = "DISC"}), "assemblyGroupName"))
    End Sub

    <Fact>
    Public Sub GenericArticles()
        ' Brand 10 owns generic articles 3001 and 3002, named Brake pad set and Brake disc, and
        ' brand 20 owns 3003. Asking for both brands therefore gives all three.
        Assert.Equal("3003", Column(client.getGenericArticlesByManufacturer4(New GenericArticlesByManufacturer4Request With {.brandNos = {20}}), "genericArticleId"))
        Assert.Equal("3001,3002", Column(client.getGenericArticlesByManufacturer4StringList(New GenericArticlesByManufacturer4StringListRequest With {.brandNos = {"10"}}), "genericArticleId"))
        Assert.Equal("3003", Column(client.getGenericArticlesByManufacturer4Single(New GenericArticlesByManufacturer4SingleRequest With {.brandNo = 20}), "genericArticleId"))
        Assert.Equal("3001,3002,3003", Column(client.getGenericArticlesByManufacturer5(New GenericArticlesByManufacturer5Request With {.brandNos = {10, 20}}), "genericArticleId"))
        Assert.Equal("3001,3002", Column(client.getGenericArticlesByManufacturer5Single(New GenericArticlesByManufacturer5SingleRequest With {.brandNo = 10}), "genericArticleId"))
        Assert.Equal("Brake pad set,Brake disc", Column(client.getGenericArticlesByManufacturer6(New GenericArticlesByManufacturer6Request With {.brandNos = {10}}), "genericArticleName"))
        Assert.Equal("3003", Column(client.getGenericArticlesByManufacturer6StringList(New GenericArticlesByManufacturer6StringListRequest With {.brandNos = {"20"}}), "genericArticleId"))
        Assert.Equal("3001,3002", Column(client.getGenericArticlesByManufacturer6Single(New GenericArticlesByManufacturer6SingleRequest With {.brandNo = 10}), "genericArticleId"))
    End Sub

    <Fact>
    Public Sub ArticleSearch()
        ' Article 9101 (AP-100) is brand 10 with generic 3001, 9102 (AP-200) is brand 10 with
        ' generic 3002, and 9103 (BB-300) is brand 20 with generic 3003. A search needs the brand
        ' and the generic article to match together.
        Assert.Equal("9101,9102", Column(client.getArticleIds2(New ArticleIds2Request With {.brandNo = 10, .genericArticleIds = {3001, 3002}}), "articleId"))
        Assert.Equal("9102", Column(client.getArticleIds2StringList(New ArticleIds2StringListRequest With {.brandNo = 10, .genericArticleIds = {"3002"}}), "articleId"))
        Assert.Equal("9103", Column(client.getArticleIds2Single(New ArticleIds2SingleRequest With {.brandNo = 20, .genericArticleId = 3003}), "articleId"))
        ' Brand 20 has no article under generic 3001, so the reply has no rows. The empty flag is
        ' set, and array is an empty array rather than Nothing, which Assert.Empty needs because
        ' it rejects a null collection.
        Dim noBrandMatch = client.getArticleIds3(New ArticleIds3Request With {.brandNo = 20, .genericArticleIds = {3001}})
        Assert.True(noBrandMatch.data.empty)
        Assert.Empty(noBrandMatch.data.array)
        Assert.Equal("9101", Column(client.getArticleIds3StringList(New ArticleIds3StringListRequest With {.brandNo = 10, .genericArticleIds = {"3001"}}), "articleId"))
        Assert.Equal("AP-200", Column(client.getArticleIds3Single(New ArticleIds3SingleRequest With {.brandNo = 10, .genericArticleId = 3002}), "articleNo"))
        Assert.Equal("9103", Column(client.getArticleDirectSearchAllNumbers2(New ArticleDirectSearchAllNumbers2Request With {.articleNo = "BB-300"}), "articleId"))
    End Sub

    <Fact>
    Public Sub ArticleDetailsWithNestedParts()
        ' Article 9101 comes back with one record in each nested list. Its link 55001 is the
        ' articleLinkId that the assigned-article and linkage calls below resolve to 9101 and to
        ' vehicle 1001, while link 55003 belongs to 9102 and vehicle 1003.
        Dim article = client.getArticlesByIds2(New ArticlesByIdsRequest With {.articleIds = {9101}}).data.array.Single()
        Assert.Equal("AP-100", article.directArticle.articleNo)
        Assert.Equal(55001L, article.assignedArticle.articleLinkId)
        Assert.Equal("4000000091017", article.eanNumbers.array.Single().eanNumber)
        Assert.Equal("AM 123 456", article.oenNumbers.array.Single().oeNumber)
        Assert.Equal(4990, article.articlePrices.array.Single().price)
        Assert.Equal(3990, article.articlePricesNormalAustausch.array.Single().price)
        Assert.Equal("AP-099", article.replacedByNumbers.array.Single().replaceNumber)
        Assert.Equal("AP-200", article.mainArticles.array.Single().articleNumber)
        Assert.Equal("with wear indicator", article.immediateInfos.array.Single().infoText)
        Assert.Equal("12.5", article.immediateAttributs.array.Single().attrValue)
        Assert.Equal("9102", Column(client.getAssignedArticlesByIds2(New AssignedArticlesByIdsRequest With {.articleLinkIds = {55003}}), "articleId"))
        Assert.Equal("9101", Column(client.getAssignedArticlesByIds2Single(New AssignedArticlesByIdsSingleRequest With {.articleLinkId = 55001}), "articleId"))
        Assert.Equal("9101,9102", Column(client.getDirectArticlesByIds2(New DirectArticlesByIdsRequest With {.articleIds = {9101, 9102}}), "articleId"))
        Assert.Equal("9102", Column(client.getDirectArticlesByIds2StringList(New DirectArticlesByIdsStringListRequest With {.articleIds = {"9102"}}), "articleId"))
        Assert.Equal("9101", Column(client.getDirectArticlesByIds2Single(New DirectArticlesByIdsSingleRequest With {.articleId = 9101}), "articleId"))
    End Sub

    <Fact>
    Public Sub ArticleCriteria()
        ' Article 9101 has attribute 100 at 12.5 and attribute 200 at 20, and 9102 has attribute
        ' 100 at 30. The filters below keep the articles whose value for attrId matches.
        Assert.Equal("Width", Column(client.getRequiredAttributes(New RequiredAttributesRequest With {.genericArticleId = 3002}), "attrName"))
        Assert.Equal("100,200", Column(client.getCriteriaAttributesByCriteriaArticles(New CriteriaAttributesByCriteriaArticlesRequest With {.articleIds = {9101}}), "attrId"))
        Assert.Equal("100", Column(client.getCriteriaAttributesByCriteriaArticlesStringList(New CriteriaAttributesByCriteriaArticlesStringListRequest With {.articleIds = {"9102"}}), "attrId"))
        Assert.Equal("12.5,20", Column(client.getCriteriaAttributesByCriteriaArticlesSingle(New CriteriaAttributesByCriteriaArticlesSingleRequest With {.articleId = 9101}), "attrValue"))
        ' Value 30 on attribute 100 keeps only 9102, and 12.5 keeps only 9101. The StringList and
        ' Single versions apply the same filter to a list of string ids or to one id.
        Assert.Equal("9102", Column(client.getCriteriaFilterArticlesByValues(New CriteriaFilterArticlesByValuesRequest With {.articleIds = {9101, 9102}, .attrId = 100, .attrValue = "30"}), "articleId"))
        Assert.Equal("9101", Column(client.getCriteriaFilterArticlesByValuesStringList(New CriteriaFilterArticlesByValuesStringListRequest With {.articleIds = {"9101"}, .attrId = 200, .attrValue = "20"}), "articleId"))
        Assert.Equal("9101", Column(client.getCriteriaFilterArticlesByValuesSingle(New CriteriaFilterArticlesByValuesSingleRequest With {.articleId = 9101, .attrId = 100, .attrValue = "12.5"}), "articleId"))
        Assert.Equal("9101", Column(client.getCriteriaFilterArticlesByValuesNumeric(New CriteriaFilterArticlesByValuesNumericRequest With {.articleIds = {9101, 9102}, .attrId = 100, .attrValue = 12.5}), "articleId"))
        Assert.Equal("9102", Column(client.getCriteriaFilterArticlesByValuesNumericStringList(New CriteriaFilterArticlesByValuesNumericStringListRequest With {.articleIds = {"9102"}, .attrId = 100, .attrValue = 30}), "articleId"))
        Assert.Equal("9101", Column(client.getCriteriaFilterArticlesByValuesNumericSingle(New CriteriaFilterArticlesByValuesNumericSingleRequest With {.articleId = 9101, .attrId = 200, .attrValue = 20}), "articleId"))
        ' Intervals compare numeric values: 10 to 20 holds 12.5 and keeps 9101, and 20 to 40 holds
        ' 30 and keeps 9102. 13 to 40 on 9101 alone holds nothing, so Column returns an empty
        ' string.
        Assert.Equal("9101", Column(client.getCriteriaFilterArticlesByValuesInterval(New CriteriaFilterArticlesByValuesIntervalRequest With {.articleIds = {9101, 9102}, .attrId = 100, .attrValueFrom = 10, .attrValueTo = 20}), "articleId"))
        Assert.Equal("9102", Column(client.getCriteriaFilterArticlesByValuesIntervalStringList(New CriteriaFilterArticlesByValuesIntervalStringListRequest With {.articleIds = {"9101", "9102"}, .attrId = 100, .attrValueFrom = 20, .attrValueTo = 40}), "articleId"))
        Assert.Equal("", Column(client.getCriteriaFilterArticlesByValuesIntervalSingle(New CriteriaFilterArticlesByValuesIntervalSingleRequest With {.articleId = 9101, .attrId = 100, .attrValueFrom = 13, .attrValueTo = 40}), "articleId"))
        ' A stand-in on a machine whose culture writes 12,5 reads the catalogue's 12.5 the same way.
        Dim machineCulture = Globalization.CultureInfo.DefaultThreadCurrentCulture
        ' The default culture is process-wide, so it is set before the second fixture is built and
        ' started. The Finally restores the saved value even when an assertion fails, so later
        ' tests do not run under de-DE.
        Globalization.CultureInfo.DefaultThreadCurrentCulture = New Globalization.CultureInfo("de-DE")
        ' This fixture picks its own free port, so it runs beside the shared one, and the Finally
        ' stops it.
        Dim german As New StandInFixture()
        Try
            Dim germanClient = german.NewClient()
            Assert.Equal("9101", Column(germanClient.getCriteriaFilterArticlesByValuesNumeric(New CriteriaFilterArticlesByValuesNumericRequest With {.articleIds = {9101, 9102}, .attrId = 100, .attrValue = 12.5}), "articleId"))
            ' 12.4 to 12.6 brackets 12.5 tightly: reading the catalogue value 12.5 as 125 would
            ' put it outside the range and leave the reply empty.
            Assert.Equal("9101", Column(germanClient.getCriteriaFilterArticlesByValuesInterval(New CriteriaFilterArticlesByValuesIntervalRequest With {.articleIds = {9101, 9102}, .attrId = 100, .attrValueFrom = 12.4, .attrValueTo = 12.6}), "articleId"))
        Finally
            german.Dispose()
            Globalization.CultureInfo.DefaultThreadCurrentCulture = machineCulture
        End Try
    End Sub

    <Fact>
    Public Sub ArticleDocuments()
        ' The document bytes must arrive unchanged through the service and the binding;
        ' Assert.Equal compares the two arrays element by element.
        Dim document = client.getArticleDocuments(New ArticleDocumentsRequest With {.articleId = 9101}).data.array.Single()
        Assert.Equal(New Byte() {137, 80, 78, 71}, document.docData)
        ' Document 6001 belongs to article 9101, and document 6002, named disc.pdf, belongs to
        ' article 9102.
        Assert.Equal("disc.pdf", Column(client.getArticleDocumentsByDocId(New ArticleDocumentsByDocIdRequest With {.docId = 6002}), "docName"))
        Assert.Equal("6002", Column(client.getThumbnailByArticleId(New ThumbnailByArticleIdRequest With {.articleId = 9102}), "docId"))
        Assert.Equal("6001", Column(client.getCsgDocumentDataByArticleId2(New CsgDocumentDataByArticleIdRequest With {.articleId = 9101}), "docId"))
        Assert.Equal("6002", Column(client.getCsgDocumentsByArticleId(New CsgDocumentsByArticleIdRequest With {.articleId = 9102}), "docId"))
        ' x and y are nullable, so .Value reads them and throws if the service left either one
        ' out. The point for article 9101 and document 6001 is (10, 20).
        Dim point = client.getCoordinatesByArticleDocument(New CoordinatesByArticleDocumentRequest With {.articleId = 9101, .docId = 6001}).data.array.Single()
        Assert.Equal({10, 20}, {point.x.Value, point.y.Value})
    End Sub

    <Fact>
    Public Sub AccessoriesAndParts()
        ' Article 9101 lists BB-300, the number of article 9103, as an accessory. Article 9102 has
        ' none, which shows as the empty flag.
        Assert.Equal("BB-300", Column(client.getArticleHasAccessoryList(New ArticleHasAccessoryListRequest With {.articleId = 9101}), "accessoryArticleNo"))
        Assert.True(client.getArticleAccessoryList4(New ArticleAccessoryListRequest With {.articleId = 9102}).data.empty)
        Assert.Equal("2", Column(client.getArticlePartList2(New ArticlePartList2Request With {.articleId = 9101}), "quantity"))
    End Sub

    <Fact>
    Public Sub ArticleLinkage()
        ' Article 9101 is linked to vehicles 1001 and 1002, article 9102 to a vehicle of Boreal
        ' Cars, and link 55003 to vehicle 1003.
        Assert.Equal("1001,1002", Column(client.getArticleLinkedAllLinkingTarget2(New ArticleLinkedAllLinkingTarget2Request With {.articleId = 9101}), "linkingTargetId"))
        Assert.Equal("Boreal Cars", Column(client.getArticleLinkedAllLinkingTargetManufacturer(New ArticleLinkedAllLinkingTargetManufacturerRequest With {.articleId = 9102}), "manuName"))
        Assert.Equal("1003", Column(client.getArticleLinkedAllLinkingTargetsByIds2Single(New ArticleLinkedAllLinkingTargetsByIds2SingleRequest With {.articleLinkId = 55003}), "linkingTargetId"))
        ' Link 55001 joins article 9101 to vehicle 1001. Each nested list holds one record that
        ' repeats details seen earlier: carDesc 1.4, motor AL14, axle AW 9t and mark Sprint.
        Dim linkage = client.getArticleLinkedAllLinkingTargetsByIds2(New ArticleLinkedAllLinkingTargetsByIds2Request With {.articleLinkIds = {55001}}).data.array.Single()
        Assert.Equal(1001L, linkage.linkingTargetId)
        Assert.Equal("1.4", linkage.linkedVehicles.array.Single().carDesc)
        Assert.Equal("AL14", linkage.linkedMotors.array.Single().motorCode)
        Assert.Equal("AW 9t", linkage.linkedAxles.array.Single().modelName)
        Assert.Equal("Sprint", linkage.linkedMarks.array.Single().markName)
        Assert.Equal("Diameter", linkage.linkedArticleImmediateAttributs.array.Single().attrName)
    End Sub

    <Fact>
    Public Sub ErrorsComeBackAsRaised()
        ' Each invalid request (no car ids, markId not set, an empty lang) comes back as a
        ' FaultException whose message names the field at issue.
        Assert.Contains("carIds", Assert.Throws(Of FaultException)(Function() client.getVehicleByIds(New VehicleByIdsRequest With {.carIds = {}})).Message)
        Assert.Contains("markId", Assert.Throws(Of FaultException)(Function() client.getMarkById(New MarkByIdRequest())).Message)
        Assert.Contains("lang", Assert.Throws(Of FaultException)(Function() client.getLanguages(New LanguagesRequest With {.lang = ""})).Message)
        ' FreePort releases the port before returning, so nothing from these tests listens at this
        ' address. ThrowsAny accepts whichever CommunicationException subtype the failed
        ' connection raises.
        Dim nowhere As New TecdocToCatClient(New BasicHttpBinding(), New EndpointAddress("http://127.0.0.1:" & StandInFixture.FreePort() & "/"))
        Assert.ThrowsAny(Of CommunicationException)(Function() nowhere.getLoad())
    End Sub

    ' Every record and sequence in the generated form raises PropertyChanged under the name of
    ' the property that was set.
    <Fact>
    Public Sub SettersRaisePropertyChangedWithThePropertyName()
        ' Every type in the client's assembly that implements INotifyPropertyChanged is tested.
        ' Checking for MarkByIdRecord keeps the loop from passing on an empty list.
        Dim notifying = GetType(TecdocToCatClient).Assembly.GetTypes().Where(Function(type) GetType(System.ComponentModel.INotifyPropertyChanged).IsAssignableFrom(type)).ToList()
        Assert.Contains(GetType(MarkByIdRecord), notifying)
        For Each type In notifying
            ' CreateInstance needs a public parameterless constructor on each of these types and
            ' throws otherwise.
            Dim record = CType(Activator.CreateInstance(type), System.ComponentModel.INotifyPropertyChanged)
            Dim raised As New List(Of String)
            AddHandler record.PropertyChanged, Sub(sender, e) raised.Add(e.PropertyName)
            Dim properties = type.GetProperties()
            For Each [property] In properties
                ' Setting Nothing stores the default value for value-type properties. The event
                ' must fire even when the value does not change, since a new record may already
                ' hold Nothing.
                [property].SetValue(record, Nothing)
            Next
            ' Both sides come from the same properties array, so the check holds whatever order
            ' GetProperties uses. It demands exactly one event per setter, carrying that
            ' property's name.
            Assert.Equal(properties.Select(Function(p) p.Name), raised)
        Next
    End Sub
End Class
