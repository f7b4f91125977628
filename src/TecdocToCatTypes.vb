Option Strict On
Option Explicit On


' The request and response types of the TecdocToCat contract, and the records and sequences
' that only their replies carry. A request holds the keys that its operation selects rows by;
' a response holds the selected rows in data.

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class LanguagesRequest
    ''' <summary>
    ''' lang is the only member and, like every String in these types, has no initializer, so a new
    ''' LanguagesRequest starts with lang = Nothing until the caller sets it; the same holds for
    ''' each String key further down.
    ''' </summary>
    Public Property lang As String
End Class

''' <summary>
''' CountriesRequest has the same lang-only shape as LanguagesRequest and CountryGroupsRequest, yet
''' the SOAP type attribute maps each class to its own type name in the carselection namespace, so
''' one cannot be sent in place of another even though their members match.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CountriesRequest
    Public Property lang As String
End Class

''' <summary>
''' CountryGroupsRecord also has a lang member, so the language appears both in this request and in
''' each row that CountryGroupsResponse carries back.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CountryGroupsRequest
    Public Property lang As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class KeyValuesForTraderModeRequest
    ''' <summary>
    ''' Both keys of this request, lang and keyTableId, reappear with the same types in
    ''' KeyValuesForTraderModeRecord, so each returned row can be matched against the values the
    ''' request was built with.
    ''' </summary>
    Public Property lang As String
    ''' <summary>
    ''' keyTableId is Long? with IsNullable true, so leaving it Nothing makes the serializer write
    ''' the element with xsi:nil set rather than dropping it; the element is still present, just
    ''' without a value. Every nullable key in these types carries the same attribute and behaves
    ''' the same way.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property keyTableId As Long?
End Class

''' <summary>
''' CriteriaRequest sits in the articles namespace rather than carselection, even though its
''' lang-only member list matches the requests above; the namespace, not the members, decides which
''' SOAP type it maps to.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaRequest
    Public Property lang As String
End Class

''' <summary>
''' BrandsForAssortmentRequest has no members, so it selects nothing by key and its serialized form
''' carries only the type. AxlesManufacturers2Request, MotorManufacturers2Request, VendorIdsRequest,
''' VendorIds2Request, ShortCuts2Request and VersionInfoRequest are empty in the same way.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class BrandsForAssortmentRequest
End Class

''' <summary>
''' ManufacturerInfosByIdRequest and ManufacturerInfosById2Request have one identical member, and
''' both ManufacturerInfosByIdResponse and ManufacturerInfosById2Response hold a
''' ManufacturerInfosByIdRecordSeq, so rows read back have one type whichever of the two is used.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ManufacturerInfosByIdRequest
    ''' <summary>
    ''' brandNo is a 64-bit Long?, so any brand number up to 9,223,372,036,854,775,807 fits;
    ''' ManufacturerInfosByIdRecord and BrandsForAssortmentRecord hold brandNo with the same type,
    ''' so a returned value can be copied straight in.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brandNo As Long?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ManufacturerInfosById2Request
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brandNo As Long?
End Class

''' <summary>
''' VehicleManufacturers2Request and VehicleManufacturers3Request are identical, and both responses
''' carry VehicleManufacturers2RecordSeq, whose records repeat carType beside manuId and manuName.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleManufacturers2Request
    ''' <summary>
    ''' carType is Integer? while the ids elsewhere are Long?, so under Option Strict On a Long
    ''' cannot be assigned here without an explicit conversion: carType = t fails to compile for a
    ''' Long t, carType = CInt(t) compiles, and CInt of 3000000000 throws OverflowException because
    ''' it exceeds 2,147,483,647.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carType As Integer?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleManufacturers3Request
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carType As Integer?
End Class

''' <summary>
''' VehicleModels2Record repeats carType and manuId with the same types as this request and adds
''' modelId, so a returned row holds the three keys that VehicleSimplifiedSelection2Request and
''' VehicleSimplifiedSelectionRequest take.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleModels2Request
    ''' <summary>
    ''' carType and manuId can each be Nothing independently, giving four combinations of set and
    ''' unset keys; all four serialize, with unset keys written as nil, and nothing in this type
    ''' requires either one to be set.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carType As Integer?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuId As Long?
End Class

''' <summary>
''' VehicleModels3Request matches VehicleModels2Request member for member, and
''' VehicleModels2Response and VehicleModels3Response both hold VehicleModels2RecordSeq.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleModels3Request
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carType As Integer?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuId As Long?
End Class

''' <summary>
''' AxisConfigurationsRequest takes only lang; each AxisConfigurationsRecord returned repeats lang
''' beside axisConfigId and axisConfigName.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxisConfigurationsRequest
    Public Property lang As String
End Class

''' <summary>
''' ConstructionTypesRecord.constructionTypeId has the same Long? type as constructionTypeId in the
''' Criteria2 and Criteria3 vehicle requests below, so a returned id can be assigned there without
''' conversion.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ConstructionTypesRequest
    Public Property lang As String
End Class

''' <summary>
''' FuelTypesRecord.fuelTypeId is Long?, the same type as fuelTypeId in
''' VehicleIdsByCarTypeManuIdModelIdCriteria2Request and 3Request, and in VehicleIdsRecord.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class FuelTypesRequest
    Public Property lang As String
End Class

''' <summary>
''' Two nullable keys plus a free-text term; term is a plain String with no SoapElement attribute,
''' so the nil handling described for keyTableId does not apply to it through this type.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByCarTypeManuIdTermRequest
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carType As Integer?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuId As Long?
    Public Property term As String
End Class

''' <summary>
''' Same three members as VehicleIdsByCarTypeManuIdTermRequest; both responses carry
''' VehicleIdsRecordSeq.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByCarTypeManuIdTerm2Request
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carType As Integer?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuId As Long?
    Public Property term As String
End Class

''' <summary>
''' Five nullable keys, each independently optional: for example carType = 1, manuId = 5 and the
''' other three left Nothing serializes as two valued elements and three nil elements.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByCarTypeManuIdModelIdCriteria2Request
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carType As Integer?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property modelId As Long?
    ''' <summary>
    ''' fuelTypeId and constructionTypeId take ids of the types returned in FuelTypesRecord and
    ''' ConstructionTypesRecord; VehicleIdsRecord repeats both, so returned rows can be compared
    ''' with the filter sent.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property fuelTypeId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property constructionTypeId As Long?
End Class

''' <summary>
''' Identical in shape to the Criteria2 request; VehicleIdsByCarTypeManuIdModelIdCriteria2Response
''' and Criteria3Response both hold VehicleIdsRecordSeq.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByCarTypeManuIdModelIdCriteria3Request
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carType As Integer?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property modelId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property fuelTypeId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property constructionTypeId As Long?
End Class

''' <summary>
''' VehicleSimplifiedSelection2Request and VehicleSimplifiedSelectionRequest share the three keys
''' carType, manuId and modelId, the first three selector fields that VehicleModels2Record also
''' holds.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleSimplifiedSelection2Request
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carType As Integer?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property modelId As Long?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleSimplifiedSelectionRequest
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carType As Integer?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property modelId As Long?
End Class

''' <summary>
''' kTypeNumber is Long?, and VehicleIdsRecord holds a kTypeNumber of the same type, so a value read
''' from one reply can be sent in this request unchanged.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByKTypeNumberRequest
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property kTypeNumber As Long?
End Class

''' <summary>
''' motorId here has the Long? type of MotorIdsRecord.motorId, so a motor row from MotorIdsRecordSeq
''' can supply the key for this request or for VehicleIdsByMotor2Request.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByMotorRequest
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorId As Long?
End Class

''' <summary>
''' Identical to VehicleIdsByMotorRequest; both responses hold VehicleIdsRecordSeq.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByMotor2Request
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorId As Long?
End Class

''' <summary>
''' markId has the same Long? type as in MarkByIdRequest and VehicleIdsRecord.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByMarkRequest
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property markId As Long?
End Class

''' <summary>
''' vendorId matches VendorIdsRecord.vendorId in type, so a row from VendorIdsResponse or
''' VendorIds2Response can supply it; VehicleIdsByVendorId2Request is identical.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByVendorIdRequest
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property vendorId As Long?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByVendorId2Request
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property vendorId As Long?
End Class

''' <summary>
''' keyNumber is free text; AxleIdByKeyNumberRequest has a same-named String member, but that type
''' is bound to the axlesselection namespace, so the two are distinct SOAP types.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByKeyNumberPlates2Request
    Public Property keyNumber As String
End Class

''' <summary>
''' carIds is an array of Long with no initializer, so a new request holds carIds = Nothing rather
''' than an empty array; an array of three ids, for example, serializes as three elements.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleByIdsRequest
    Public Property carIds As Long()
End Class

''' <summary>
''' Same member as VehicleByIdsRequest, but VehicleByIds2Response holds VehicleByIds2RecordSeq while
''' VehicleByIdsResponse holds VehicleByIdRecordSeq, so the two id lists lead to different record
''' types.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleByIds2Request
    Public Property carIds As Long()
End Class

''' <summary>
''' carIds is String() here; nothing in this type checks that each string holds a number, so text
''' such as "abc" is accepted on this side and is only a String when it is sent.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleByIdsStringListRequest
    Public Property carIds As String()
End Class

''' <summary>
''' String-list form matching VehicleByIds2Request; it has the same unchecked text rule as
''' VehicleByIdsStringListRequest.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleByIds2StringListRequest
    Public Property carIds As String()
End Class

''' <summary>
''' Takes one carId where the list forms take an array; leaving it Nothing sends a nil element
''' rather than an empty list.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleByIds2SingleRequest
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carId As Long?
End Class

''' <summary>
''' Empty request in the axlesselection namespace; its reply, AxlesManufacturers2Response, holds
''' AxlesManufacturers2RecordSeq.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxlesManufacturers2Request
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleModelsRequest
    ''' <summary>
    ''' manuId has the Long? type of AxlesManufacturers2Record.manuId, so a manufacturer row
    ''' returned above can supply it; AxleModelsRecord repeats manuId beside modelId.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuId As Long?
End Class

''' <summary>
''' AxleBrakeSizesRequest, AxleStylesRequest and AxleTypesRequest each take only lang; each of their
''' record types repeats lang beside an id and a name.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleBrakeSizesRequest
    Public Property lang As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleStylesRequest
    Public Property lang As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleTypesRequest
    Public Property lang As String
End Class

''' <summary>
''' axleTypeId takes the Long? values found in AxleTypesRecord.axleTypeId, and manuId and modelId
''' take those in AxleModelsRecord; all three may be left Nothing independently.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleIdByTypeManCriteria2Request
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleTypeId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property modelId As Long?
End Class

''' <summary>
''' Identical to AxleIdByTypeManCriteria2Request; both responses hold AxleByIdRecordSeq, the same
''' sequence type as AxleByIdsResponse and AxleByIds2Response.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleIdByTypeManCriteria3Request
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleTypeId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property modelId As Long?
End Class

''' <summary>
''' AxleKeyNumbersResponse and AxleIdByKeyNumberResponse both hold AxleKeyNumbersRecordSeq, so the
''' lookup by axleId here and the lookup by keyNumber below return the same record shape of axleId
''' plus keyNumber.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleKeyNumbersRequest
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleId As Long?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleIdByKeyNumberRequest
    ''' <summary>
    ''' keyNumber is the only key, so this request carries no namespace-specific id;
    ''' AxleKeyNumbersRecord.keyNumber is the same String type.
    ''' </summary>
    Public Property keyNumber As String
End Class

''' <summary>
''' AxleByIdsRequest and AxleByIds2Request both take axleIds as Long(), starting as Nothing, and
''' both responses hold AxleByIdRecordSeq.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleByIdsRequest
    Public Property axleIds As Long()
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleByIds2Request
    Public Property axleIds As Long()
End Class

''' <summary>
''' String forms of axleIds; the strings go out as text, and no member here parses or checks them.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleByIdsStringListRequest
    Public Property axleIds As String()
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleByIds2StringListRequest
    Public Property axleIds As String()
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleByIds2SingleRequest
    ''' <summary>
    ''' One axleId where the list forms take an array; Nothing sends a nil element.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleId As Long?
End Class

''' <summary>
''' MotorManufacturers2Request is empty and, unlike the axle requests, is bound to the carselection
''' namespace.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorManufacturers2Request
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorIdsByManuIdCriteriaRequest
    ''' <summary>
    ''' manuId is Long? and may be Nothing while motorCode is still set, or the reverse;
    ''' MotorIdsRecord holds both, so each row can be compared with the pair sent.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuId As Long?
    Public Property motorCode As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorIdsByManuIdCriteria2Request
    ''' <summary>
    ''' Same two members as MotorIdsByManuIdCriteriaRequest; both responses hold MotorIdsRecordSeq.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuId As Long?
    Public Property motorCode As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorsByCarTypeManuIdTermRequest
    ''' <summary>
    ''' carType is Integer? as in the vehicle requests, so the same Option Strict rule applies: a
    ''' Long must be converted with CInt, and values above 2,147,483,647 throw OverflowException
    ''' during that conversion.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carType As Integer?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuId As Long?
    Public Property term As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorsByCarTypeManuIdTerm2Request
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carType As Integer?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuId As Long?
    Public Property term As String
End Class

''' <summary>
''' engineNo is free text; its reply holds MotorIdsRecordSeq, whose records also carry an engineNo
''' String, so a returned row can be matched against the number sent.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class EngineIdsByTecDocEngineNoRequest
    Public Property engineNo As String
End Class

''' <summary>
''' The request is in the carselection namespace, while MotorByIdsResponse and MotorByIds2Response
''' are bound to the articles namespace and hold ArticleLinkedMotorsByIdRecordSeq.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorByIdsRequest
    Public Property motorIds As Long()
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorByIds2Request
    Public Property motorIds As Long()
End Class

''' <summary>
''' motorIds as String(); the values are not parsed by anything in this type.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorByIdsStringListRequest
    Public Property motorIds As String()
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorByIds2StringListRequest
    Public Property motorIds As String()
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorByIds2SingleRequest
    ''' <summary>
    ''' One motorId in place of the motorIds array; Nothing sends a nil element.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorId As Long?
End Class

''' <summary>
''' VendorIdsRequest and VendorIds2Request are both empty, and VendorIdsResponse and
''' VendorIds2Response both hold VendorIdsRecordSeq.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VendorIdsRequest
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VendorIds2Request
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MarkByIdRequest
    ''' <summary>
    ''' markId has the same Long? type as VehicleIdsByMarkRequest and VehicleIdsRecord;
    ''' MarkByIdResponse holds MarkByIdRecordSeq.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property markId As Long?
End Class

''' <summary>
''' Empty request in the articles namespace; ShortCuts2Record rows in its reply hold shortCutId,
''' which the ShortCut2 child-node requests below take.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ShortCuts2Request
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class LinkedShortCutsRequest
    ''' <summary>
    ''' linkingTargetId is Long? and also appears in ShortCuts2Record, so each returned shortcut row
    ''' repeats the value sent.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property linkingTargetId As Long?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ChildNodesAllLinkingTarget2Request
    ''' <summary>
    ''' assemblyGroupNodeId in ChildNodesAllLinkingTarget2Record has the same Long? type as
    ''' parentNodeId here, so a returned row's node id can be sent back as the next request's
    ''' parentNodeId; Nothing sends a nil parentNodeId.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property parentNodeId As Long?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class LinkedChildNodesAllLinkingTargetRequest
    ''' <summary>
    ''' Adds linkingTargetId to the parentNodeId of ChildNodesAllLinkingTarget2Request; both are
    ''' Long? and each can be nil independently.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property linkingTargetId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property parentNodeId As Long?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ChildNodesAllLinkingTargetShortCut2Request
    ''' <summary>
    ''' shortCutId takes the Long? values found in ShortCuts2Record.shortCutId;
    ''' ChildNodesAllLinkingTargetShortCut2Response holds the same sequence type as
    ''' ChildNodesAllLinkingTarget2Response.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property shortCutId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property parentNodeId As Long?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class LinkedChildNodesAllLinkingTargetShortCutRequest
    ''' <summary>
    ''' Three independent nullable keys; for example linkingTargetId = 2, shortCutId = 7 and
    ''' parentNodeId = Nothing serializes two values and one nil element.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property linkingTargetId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property shortCutId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property parentNodeId As Long?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ChildNodesPatternRequest
    ''' <summary>
    ''' pattern is free text; ChildNodesPatternResponse holds ChildNodesAllLinkingTarget2RecordSeq,
    ''' the same type as the node requests above, so pattern matches and tree steps return one
    ''' record shape.
    ''' </summary>
    Public Property pattern As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class GenericArticlesByManufacturer4Request
    ''' <summary>
    ''' brandNos is Long() and starts as Nothing; GenericArticlesByManufacturer4Response, 5Response
    ''' and 6Response all hold GenericArticlesByManufacturer4RecordSeq.
    ''' </summary>
    Public Property brandNos As Long()
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class GenericArticlesByManufacturer5Request
    ''' <summary>
    ''' Same member as GenericArticlesByManufacturer4Request; the type name alone tells them apart
    ''' on the wire.
    ''' </summary>
    Public Property brandNos As Long()
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class GenericArticlesByManufacturer6Request
    Public Property brandNos As Long()
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class GenericArticlesByManufacturer4StringListRequest
    ''' <summary>
    ''' String forms of brandNos for the 4 and 6 requests; the strings are sent as given, with no
    ''' parsing here.
    ''' </summary>
    Public Property brandNos As String()
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class GenericArticlesByManufacturer6StringListRequest
    Public Property brandNos As String()
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class GenericArticlesByManufacturer4SingleRequest
    ''' <summary>
    ''' The Single forms take one brandNo as Long? instead of an array;
    ''' GenericArticlesByManufacturer5SingleRequest and 6SingleRequest have the same member.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brandNo As Long?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class GenericArticlesByManufacturer5SingleRequest
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brandNo As Long?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class GenericArticlesByManufacturer6SingleRequest
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brandNo As Long?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticlesByIdsRequest
    ''' <summary>
    ''' articleIds is Long(); DirectArticlesByIdsRequest has the identical member, and both start
    ''' with the array set to Nothing.
    ''' </summary>
    Public Property articleIds As Long()
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class DirectArticlesByIdsRequest
    Public Property articleIds As Long()
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class DirectArticlesByIdsStringListRequest
    ''' <summary>
    ''' articleIds as String(); each entry is text that nothing here checks.
    ''' </summary>
    Public Property articleIds As String()
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class DirectArticlesByIdsSingleRequest
    ''' <summary>
    ''' One articleId in place of the array; Nothing sends a nil element.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleId As Long?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AssignedArticlesByIdsRequest
    ''' <summary>
    ''' articleLinkIds is Long(), the element type of ArticlesByIds2Record.articleLinkId once
    ''' unwrapped from Long?; under Option Strict On that unwrapping needs .Value or an explicit
    ''' conversion.
    ''' </summary>
    Public Property articleLinkIds As Long()
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AssignedArticlesByIdsSingleRequest
    ''' <summary>
    ''' One articleLinkId as Long? in place of the array.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleLinkId As Long?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleIds2Request
    ''' <summary>
    ''' Mixes one nullable brandNo with a genericArticleIds array; the array elements are plain
    ''' Long, so ids taken from GenericArticlesByManufacturer4Record.genericArticleId (a Long?) need
    ''' .Value before they go in, and .Value throws InvalidOperationException on a row where that id
    ''' is Nothing.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brandNo As Long?
    Public Property genericArticleIds As Long()
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleIds3Request
    ''' <summary>
    ''' Same two members as ArticleIds2Request; ArticleIds2Response and ArticleIds3Response both
    ''' hold ArticleDirectSearchById2RecordSeq.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brandNo As Long?
    Public Property genericArticleIds As Long()
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleIds2StringListRequest
    ''' <summary>
    ''' Keeps brandNo as Long? while genericArticleIds becomes String(), so only the list is carried
    ''' as text.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brandNo As Long?
    Public Property genericArticleIds As String()
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleIds3StringListRequest
    ''' <summary>
    ''' String-list twin of ArticleIds3Request; brandNo keeps its nil handling.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brandNo As Long?
    Public Property genericArticleIds As String()
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleIds2SingleRequest
    ''' <summary>
    ''' Both keys are scalars here, each Long? and each independently nil.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brandNo As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property genericArticleId As Long?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleIds3SingleRequest
    ''' <summary>
    ''' Identical to ArticleIds2SingleRequest.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brandNo As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property genericArticleId As Long?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleDirectSearchAllNumbers2Request
    ''' <summary>
    ''' articleNo is free text; ArticleDirectSearchAllNumbersResponse holds the same
    ''' ArticleDirectSearchById2RecordSeq as the ArticleIds responses, so search by number and
    ''' search by id return one record type.
    ''' </summary>
    Public Property articleNo As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class RequiredAttributesRequest
    ''' <summary>
    ''' genericArticleId is Long?; RequiredAttributesRecord repeats it beside attrId and attrName,
    ''' so each returned row names the generic article it belongs to.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property genericArticleId As Long?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaAttributesByCriteriaArticlesRequest
    ''' <summary>
    ''' articleIds is Long(); CriteriaAttributesByCriteriaArticlesRecord repeats articleId, so rows
    ''' for several ids in one reply can be grouped by that field.
    ''' </summary>
    Public Property articleIds As Long()
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaAttributesByCriteriaArticlesStringListRequest
    ''' <summary>
    ''' articleIds as String(), unparsed here.
    ''' </summary>
    Public Property articleIds As String()
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaAttributesByCriteriaArticlesSingleRequest
    ''' <summary>
    ''' One articleId as Long?; Nothing sends a nil element.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleId As Long?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaFilterArticlesByValuesRequest
    ''' <summary>
    ''' articleIds selects the articles, attrId the attribute, and attrValue is a String, so the
    ''' value is compared as whatever text the caller sets; the numeric and interval forms below
    ''' take Double? instead.
    ''' </summary>
    Public Property articleIds As Long()
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrId As Long?
    Public Property attrValue As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaFilterArticlesByValuesStringListRequest
    ''' <summary>
    ''' articleIds becomes String() while attrId and attrValue keep their types.
    ''' </summary>
    Public Property articleIds As String()
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrId As Long?
    Public Property attrValue As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaFilterArticlesByValuesSingleRequest
    ''' <summary>
    ''' Scalar articleId with the same attrId and text attrValue as the list forms.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrId As Long?
    Public Property attrValue As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaFilterArticlesByValuesNumericRequest
    ''' <summary>
    ''' Same selection as CriteriaFilterArticlesByValuesRequest, but attrValue is Double?, for
    ''' example 12.5, and may be nil.
    ''' </summary>
    Public Property articleIds As Long()
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrId As Long?
    ''' <summary>
    ''' A Double holds whole numbers exactly only up to 9,007,199,254,740,992 (2^53); a larger
    ''' integer value assigned here is rounded to the nearest representable Double before it is
    ''' sent.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrValue As Double?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaFilterArticlesByValuesNumericStringListRequest
    ''' <summary>
    ''' String-list articleIds with the numeric Double? attrValue.
    ''' </summary>
    Public Property articleIds As String()
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrValue As Double?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaFilterArticlesByValuesNumericSingleRequest
    ''' <summary>
    ''' All three members scalar and nullable: articleId, attrId and a Double? attrValue.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrValue As Double?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaFilterArticlesByValuesIntervalRequest
    ''' <summary>
    ''' attrValueFrom and attrValueTo are separate Double? members, so either bound can be nil on
    ''' its own, for example from = 10 with to = Nothing.
    ''' </summary>
    Public Property articleIds As Long()
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrId As Long?
    ''' <summary>
    ''' Nothing in this type checks that attrValueFrom is not above attrValueTo; a request with from
    ''' = 10 and to = 5 is built and sent as given.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrValueFrom As Double?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrValueTo As Double?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaFilterArticlesByValuesIntervalStringListRequest
    ''' <summary>
    ''' String-list articleIds with the same two independent Double? bounds.
    ''' </summary>
    Public Property articleIds As String()
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrValueFrom As Double?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrValueTo As Double?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaFilterArticlesByValuesIntervalSingleRequest
    ''' <summary>
    ''' Scalar articleId with attrId and the two Double? bounds, each of the four independently nil.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrValueFrom As Double?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrValueTo As Double?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleDocumentsRequest
    ''' <summary>
    ''' ArticleDocumentsResponse, ThumbnailByArticleIdResponse, CsgDocumentDataByArticleId2Response,
    ''' CsgDocumentsByArticleIdResponse and ArticleDocumentsByDocIdResponse all hold
    ''' ArticleDocumentsRecordSeq, so each document lookup yields the same record shape.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleId As Long?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ThumbnailByArticleIdRequest
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleId As Long?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CsgDocumentDataByArticleIdRequest
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleId As Long?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CsgDocumentsByArticleIdRequest
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleId As Long?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleDocumentsByDocIdRequest
    ''' <summary>
    ''' docId takes the Long? values found in ArticleDocumentsRecord.docId, so a document listed for
    ''' an article can be fetched again by its id.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property docId As Long?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CoordinatesByArticleDocumentRequest
    ''' <summary>
    ''' articleId and docId together select the document; CoordinatesByArticleDocumentRecord repeats
    ''' both beside two Integer? values.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property docId As Long?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleHasAccessoryListRequest
    ''' <summary>
    ''' ArticleHasAccessoryListRequest and ArticleAccessoryListRequest are identical, and both
    ''' responses hold ArticleAccessoryList4RecordSeq.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleId As Long?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleAccessoryListRequest
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleId As Long?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticlePartList2Request
    ''' <summary>
    ''' articleId is Long?; ArticlePartList2Record repeats it beside partArticleId, partArticleNo
    ''' and quantity.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleId As Long?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleLinkedAllLinkingTarget2Request
    ''' <summary>
    ''' Bound to the specialselection namespace; ArticleLinkedAllLinkingTargetResponse holds
    ''' ArticleLinkedAllLinkingTargetRecordSeq, whose records pair articleId with articleLinkId and
    ''' linkingTargetId.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleId As Long?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleLinkedAllLinkingTargetManufacturerRequest
    ''' <summary>
    ''' ArticleLinkedAllLinkingTargetManufacturerRecord repeats articleId beside manuId and
    ''' manuName.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleId As Long?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleLinkedAllLinkingTargetsByIds2Request
    ''' <summary>
    ''' articleLinkIds is Long(); the articleLinkId values in ArticleLinkedAllLinkingTargetRecord
    ''' are Long?, so each needs .Value under Option Strict On before it can go into this array.
    ''' </summary>
    Public Property articleLinkIds As Long()
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleLinkedAllLinkingTargetsByIds2SingleRequest
    ''' <summary>
    ''' One articleLinkId as Long? in place of the array.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleLinkId As Long?
End Class

''' <summary>
''' Empty request; VersionInfoResponse holds VersionInfoRecordSeq, whose records have one String
''' member, versionNo.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VersionInfoRequest
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class DynamicAddressRequest
    ''' <summary>
    ''' address is free text; DynamicAddressRecord has a same-named String member.
    ''' </summary>
    Public Property address As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class LanguagesResponse
    ''' <summary>
    ''' Each response has one member, data, holding a record sequence; data starts as Nothing, so a
    ''' reader checks it before touching data.array or data.empty.
    ''' </summary>
    Public Property data As LanguagesRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CountriesResponse
    Public Property data As CountriesRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CountryGroupsResponse
    Public Property data As CountryGroupsRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class KeyValuesForTraderModeResponse
    Public Property data As KeyValuesForTraderModeRecordSeq
End Class

''' <summary>
''' Criteria2Response sits in the articles namespace; its records carry attrId as Long?, the same
''' type that the CriteriaFilterArticlesByValues requests take.
''' </summary>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class Criteria2Response
    Public Property data As Criteria2RecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class BrandsForAssortmentResponse
    Public Property data As BrandsForAssortmentRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ManufacturerInfosByIdResponse
    Public Property data As ManufacturerInfosByIdRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ManufacturerInfosById2Response
    ''' <summary>
    ''' Same data type as ManufacturerInfosByIdResponse, so code reading either response can share
    ''' one handler.
    ''' </summary>
    Public Property data As ManufacturerInfosByIdRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleManufacturers2Response
    Public Property data As VehicleManufacturers2RecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleManufacturers3Response
    ''' <summary>
    ''' VehicleManufacturers3Response reuses VehicleManufacturers2RecordSeq rather than a sequence
    ''' of its own.
    ''' </summary>
    Public Property data As VehicleManufacturers2RecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleModels2Response
    Public Property data As VehicleModels2RecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleModels3Response
    ''' <summary>
    ''' VehicleModels3Response reuses VehicleModels2RecordSeq.
    ''' </summary>
    Public Property data As VehicleModels2RecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxisConfigurationsResponse
    Public Property data As AxisConfigurationsRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ConstructionTypesResponse
    Public Property data As ConstructionTypesRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class FuelTypesResponse
    Public Property data As FuelTypesRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByCarTypeManuIdTermResponse
    ''' <summary>
    ''' VehicleIdsRecordSeq is shared by every VehicleIdsBy response here and by the
    ''' VehicleSimplifiedSelection responses, so all of them yield VehicleIdsRecord rows.
    ''' </summary>
    Public Property data As VehicleIdsRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByCarTypeManuIdTerm2Response
    Public Property data As VehicleIdsRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByCarTypeManuIdModelIdCriteria2Response
    Public Property data As VehicleIdsRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByCarTypeManuIdModelIdCriteria3Response
    Public Property data As VehicleIdsRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleSimplifiedSelection2Response
    Public Property data As VehicleIdsRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleSimplifiedSelection3Response
    ''' <summary>
    ''' VehicleSimplifiedSelection3Response and 4Response have the same single data member as
    ''' VehicleSimplifiedSelection2Response.
    ''' </summary>
    Public Property data As VehicleIdsRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleSimplifiedSelection4Response
    Public Property data As VehicleIdsRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByKTypeNumberResponse
    Public Property data As VehicleIdsRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByMotorResponse
    Public Property data As VehicleIdsRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByMotor2Response
    Public Property data As VehicleIdsRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByMarkResponse
    Public Property data As VehicleIdsRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByVendorIdResponse
    Public Property data As VehicleIdsRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByVendorId2Response
    Public Property data As VehicleIdsRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByKeyNumberPlates3Response
    ''' <summary>
    ''' VehicleIdsByKeyNumberPlates3Response holds VehicleIdsRecordSeq; VehicleIdsRecord carries
    ''' keyNumber, so rows can be compared with the key number that was sent.
    ''' </summary>
    Public Property data As VehicleIdsRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleByIdsResponse
    ''' <summary>
    ''' VehicleByIdsResponse and VehicleByIds2Response hold different sequence types,
    ''' VehicleByIdRecordSeq and VehicleByIds2RecordSeq, so their rows cannot be handled as one
    ''' type.
    ''' </summary>
    Public Property data As VehicleByIdRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleByIds2Response
    Public Property data As VehicleByIds2RecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxlesManufacturers2Response
    ''' <summary>
    ''' AxlesManufacturers2RecordSeq rows hold manuId and manuName, the key taken by
    ''' AxleModelsRequest.
    ''' </summary>
    Public Property data As AxlesManufacturers2RecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleModelsResponse
    Public Property data As AxleModelsRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleBrakeSizesResponse
    Public Property data As AxleBrakeSizesRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleStylesResponse
    Public Property data As AxleStylesRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleTypesResponse
    Public Property data As AxleTypesRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleIdByTypeManCriteria2Response
    ''' <summary>
    ''' AxleIdByTypeManCriteria2Response and 3Response share AxleByIdRecordSeq with
    ''' AxleByIdsResponse and AxleByIds2Response.
    ''' </summary>
    Public Property data As AxleByIdRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleIdByTypeManCriteria3Response
    Public Property data As AxleByIdRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleKeyNumbersResponse
    Public Property data As AxleKeyNumbersRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleIdByKeyNumberResponse
    ''' <summary>
    ''' AxleIdByKeyNumberResponse reuses AxleKeyNumbersRecordSeq, the type AxleKeyNumbersResponse
    ''' also holds.
    ''' </summary>
    Public Property data As AxleKeyNumbersRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleByIdsResponse
    Public Property data As AxleByIdRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleByIds2Response
    Public Property data As AxleByIdRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorManufacturers2Response
    Public Property data As MotorManufacturers2RecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorIdsByManuIdCriteriaResponse
    ''' <summary>
    ''' MotorIdsRecordSeq is shared by the motor-id, motor-search and engine-number responses, so
    ''' each yields MotorIdsRecord rows.
    ''' </summary>
    Public Property data As MotorIdsRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorIdsByManuIdCriteria2Response
    Public Property data As MotorIdsRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorsByCarTypeManuIdTermResponse
    Public Property data As MotorIdsRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorsByCarTypeManuIdTerm2Response
    Public Property data As MotorIdsRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class EngineIdsByTecDocEngineNoResponse
    Public Property data As MotorIdsRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorByIdsResponse
    ''' <summary>
    ''' MotorByIdsResponse and MotorByIds2Response are bound to the articles namespace and hold
    ''' ArticleLinkedMotorsByIdRecordSeq.
    ''' </summary>
    Public Property data As ArticleLinkedMotorsByIdRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorByIds2Response
    Public Property data As ArticleLinkedMotorsByIdRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VendorIdsResponse
    ''' <summary>
    ''' VendorIdsResponse and VendorIds2Response share VendorIdsRecordSeq.
    ''' </summary>
    Public Property data As VendorIdsRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VendorIds2Response
    Public Property data As VendorIdsRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MarkByIdResponse
    Public Property data As MarkByIdRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ShortCuts2Response
    Public Property data As ShortCuts2RecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ChildNodesAllLinkingTarget2Response
    ''' <summary>
    ''' The three child-node responses, including ChildNodesPatternResponse, all hold
    ''' ChildNodesAllLinkingTarget2RecordSeq.
    ''' </summary>
    Public Property data As ChildNodesAllLinkingTarget2RecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ChildNodesAllLinkingTargetShortCut2Response
    Public Property data As ChildNodesAllLinkingTarget2RecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ChildNodesPatternResponse
    Public Property data As ChildNodesAllLinkingTarget2RecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class GenericArticlesByManufacturer4Response
    ''' <summary>
    ''' GenericArticlesByManufacturer4Response, 5Response and 6Response share one sequence type.
    ''' </summary>
    Public Property data As GenericArticlesByManufacturer4RecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class GenericArticlesByManufacturer5Response
    Public Property data As GenericArticlesByManufacturer4RecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class GenericArticlesByManufacturer6Response
    Public Property data As GenericArticlesByManufacturer4RecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticlesByIds2Response
    ''' <summary>
    ''' ArticlesByIds2RecordSeq records are composite; each holds nested records and sequences
    ''' rather than flat fields.
    ''' </summary>
    Public Property data As ArticlesByIds2RecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleIds2Response
    ''' <summary>
    ''' ArticleDirectSearchById2RecordSeq is shared by ArticleIds2Response, ArticleIds3Response and
    ''' ArticleDirectSearchAllNumbersResponse.
    ''' </summary>
    Public Property data As ArticleDirectSearchById2RecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleIds3Response
    Public Property data As ArticleDirectSearchById2RecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleDirectSearchAllNumbersResponse
    Public Property data As ArticleDirectSearchById2RecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class RequiredAttributesResponse
    ''' <summary>
    ''' RequiredAttributesRecordSeq rows pair genericArticleId with attrId and attrName.
    ''' </summary>
    Public Property data As RequiredAttributesRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaAttributesByCriteriaArticlesResponse
    Public Property data As CriteriaAttributesByCriteriaArticlesRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaFilterArticlesByValuesResponse
    ''' <summary>
    ''' The value-filter responses reuse CriteriaAttributesByCriteriaArticlesRecordSeq, whose
    ''' attrValue is a String, so even the numeric and interval filters return their values as text.
    ''' </summary>
    Public Property data As CriteriaAttributesByCriteriaArticlesRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaFilterArticlesByValuesNumericResponse
    Public Property data As CriteriaAttributesByCriteriaArticlesRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaFilterArticlesByValuesIntervalResponse
    Public Property data As CriteriaAttributesByCriteriaArticlesRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleDocumentsResponse
    Public Property data As ArticleDocumentsRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ThumbnailByArticleIdResponse
    ''' <summary>
    ''' Thumbnail, Csg and document-by-id responses share ArticleDocumentsRecordSeq with
    ''' ArticleDocumentsResponse.
    ''' </summary>
    Public Property data As ArticleDocumentsRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CsgDocumentDataByArticleId2Response
    Public Property data As ArticleDocumentsRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CsgDocumentsByArticleIdResponse
    Public Property data As ArticleDocumentsRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CoordinatesByArticleDocumentResponse
    ''' <summary>
    ''' CoordinatesByArticleDocumentRecordSeq rows repeat articleId and docId beside two Integer?
    ''' values.
    ''' </summary>
    Public Property data As CoordinatesByArticleDocumentRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleDocumentsByDocIdResponse
    Public Property data As ArticleDocumentsRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleHasAccessoryListResponse
    ''' <summary>
    ''' ArticleHasAccessoryListResponse and ArticleAccessoryList4Response share
    ''' ArticleAccessoryList4RecordSeq.
    ''' </summary>
    Public Property data As ArticleAccessoryList4RecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleAccessoryList4Response
    Public Property data As ArticleAccessoryList4RecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticlePartList2Response
    Public Property data As ArticlePartList2RecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleLinkedAllLinkingTargetResponse
    ''' <summary>
    ''' Response for the specialselection linking-target lookup; its records pair articleId,
    ''' articleLinkId and linkingTargetId.
    ''' </summary>
    Public Property data As ArticleLinkedAllLinkingTargetRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleLinkedAllLinkingTargetManufacturerResponse
    Public Property data As ArticleLinkedAllLinkingTargetManufacturerRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleLinkedAllLinkingTargetsByIds2Response
    ''' <summary>
    ''' ArticleLinkedAllLinkingTargetsByIds2RecordSeq holds
    ''' ArticleLinkedAllLinkingTargetsByIds2Record rows.
    ''' </summary>
    Public Property data As ArticleLinkedAllLinkingTargetsByIds2RecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VersionInfoResponse
    ''' <summary>
    ''' VersionInfoResponse follows the same single data member rule as the other responses.
    ''' </summary>
    Public Property data As VersionInfoRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class DynamicAddressResponse
    Public Property data As DynamicAddressRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VersionInfoRecord
    ''' <summary>
    ''' versionNo is held as a String, so nothing here parses or compares it numerically.
    ''' </summary>
    Public Property versionNo As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VersionInfoRecordSeq
    ''' <summary>
    ''' array starts as Nothing, like every array member here; a sequence read without array
    ''' elements leaves it Nothing, so callers check it before looping.
    ''' </summary>
    Public Property array As VersionInfoRecord()
    ''' <summary>
    ''' empty is a separate Boolean set from the wire, not derived from array; nothing here keeps
    ''' the two in step, and a sequence read without an empty element leaves it at the Boolean
    ''' default False.
    ''' </summary>
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class DynamicAddressRecord
    Public Property address As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class DynamicAddressRecordSeq
    Public Property array As DynamicAddressRecord()
    ''' <summary>
    ''' Same array plus empty pair as every RecordSeq here; the rules given for VersionInfoRecordSeq
    ''' hold for each.
    ''' </summary>
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class LanguagesRecord
    ''' <summary>
    ''' LanguagesRecord repeats lang beside languageCode and languageName; all three are Strings
    ''' that start as Nothing.
    ''' </summary>
    Public Property lang As String
    Public Property languageCode As String
    Public Property languageName As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class LanguagesRecordSeq
    Public Property array As LanguagesRecord()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CountriesRecord
    Public Property lang As String
    ''' <summary>
    ''' countryCode and countryName sit beside lang as in LanguagesRecord.
    ''' </summary>
    Public Property countryCode As String
    Public Property countryName As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CountriesRecordSeq
    Public Property array As CountriesRecord()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CountryGroupsRecord
    Public Property lang As String
    ''' <summary>
    ''' countryGroupCode and countryGroupName follow the same code-and-name pattern.
    ''' </summary>
    Public Property countryGroupCode As String
    Public Property countryGroupName As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CountryGroupsRecordSeq
    Public Property array As CountryGroupsRecord()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class KeyValuesForTraderModeRecord
    Public Property lang As String
    ''' <summary>
    ''' keyTableId is Long?, so a row can come back without it; reading .Value on such a row throws
    ''' InvalidOperationException, while GetValueOrDefault returns 0.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property keyTableId As Long?
    ''' <summary>
    ''' keyValue and keyDescription are Strings, so a key value is text here even where it looks
    ''' numeric.
    ''' </summary>
    Public Property keyValue As String
    Public Property keyDescription As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class KeyValuesForTraderModeRecordSeq
    Public Property array As KeyValuesForTraderModeRecord()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class Criteria2Record
    Public Property lang As String
    ''' <summary>
    ''' attrId takes the same Long? type as the filter requests' attrId, so a row's id can be
    ''' assigned there without conversion.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrId As Long?
    Public Property attrName As String
    ''' <summary>
    ''' attrUnit is a String beside attrName; nothing in this type combines it with any value.
    ''' </summary>
    Public Property attrUnit As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class Criteria2RecordSeq
    Public Property array As Criteria2Record()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class BrandsForAssortmentRecord
    ''' <summary>
    ''' brandNo is nullable in the record as in the requests; a row with brandNo Nothing still
    ''' carries brandName.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brandNo As Long?
    Public Property brandName As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class BrandsForAssortmentRecordSeq
    Public Property array As BrandsForAssortmentRecord()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ManufacturerInfosByIdRecord
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brandNo As Long?
    Public Property name As String
    Public Property city As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ManufacturerInfosByIdRecordSeq
    Public Property array As ManufacturerInfosByIdRecord()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleManufacturers2Record
    ''' <summary>
    ''' carType is Integer? in records as in requests, so copying it back into a request needs no
    ''' conversion.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carType As Integer?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuId As Long?
    Public Property manuName As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleManufacturers2RecordSeq
    Public Property array As VehicleManufacturers2Record()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleModels2Record
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carType As Integer?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property modelId As Long?
    Public Property modelName As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleModels2RecordSeq
    Public Property array As VehicleModels2Record()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxisConfigurationsRecord
    Public Property lang As String
    ''' <summary>
    ''' axisConfigId is Long? beside lang and axisConfigName.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axisConfigId As Long?
    Public Property axisConfigName As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxisConfigurationsRecordSeq
    Public Property array As AxisConfigurationsRecord()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ConstructionTypesRecord
    Public Property lang As String
    ''' <summary>
    ''' constructionTypeId matches the Long? type taken by the vehicle Criteria requests.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property constructionTypeId As Long?
    Public Property constructionTypeName As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ConstructionTypesRecordSeq
    Public Property array As ConstructionTypesRecord()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class FuelTypesRecord
    Public Property lang As String
    ''' <summary>
    ''' fuelTypeId matches the Long? type taken by the vehicle Criteria requests.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property fuelTypeId As Long?
    Public Property fuelTypeName As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class FuelTypesRecordSeq
    Public Property array As FuelTypesRecord()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsRecord
    ''' <summary>
    ''' carId is Long?, while the carIds arrays in VehicleByIdsRequest take plain Long, so under
    ''' Option Strict On each id needs .Value, which throws InvalidOperationException if carId is
    ''' Nothing.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carType As Integer?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property modelId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property fuelTypeId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property constructionTypeId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property kTypeNumber As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property markId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property vendorId As Long?
    ''' <summary>
    ''' keyNumber and carName are Strings with no nil attribute, matching the String keyNumber in
    ''' VehicleIdsByKeyNumberPlates2Request.
    ''' </summary>
    Public Property keyNumber As String
    Public Property carName As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsRecordSeq
    Public Property array As VehicleIdsRecord()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxlesManufacturers2Record
    ''' <summary>
    ''' manuId is the key taken by AxleModelsRequest and the axle Criteria requests.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuId As Long?
    Public Property manuName As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxlesManufacturers2RecordSeq
    Public Property array As AxlesManufacturers2Record()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleModelsRecord
    ''' <summary>
    ''' AxleModelsRecord repeats manuId beside modelId, so both keys of the axle Criteria requests
    ''' come from one row.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property modelId As Long?
    Public Property modelName As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleModelsRecordSeq
    Public Property array As AxleModelsRecord()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleBrakeSizesRecord
    Public Property lang As String
    ''' <summary>
    ''' brakeSizeId is Long? beside lang and brakeSizeName.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brakeSizeId As Long?
    Public Property brakeSizeName As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleBrakeSizesRecordSeq
    Public Property array As AxleBrakeSizesRecord()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleStylesRecord
    Public Property lang As String
    ''' <summary>
    ''' axleStyleId is Long? beside lang and axleStyleName.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleStyleId As Long?
    Public Property axleStyleName As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleStylesRecordSeq
    Public Property array As AxleStylesRecord()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleTypesRecord
    Public Property lang As String
    ''' <summary>
    ''' axleTypeId has the Long? type of AxleIdByTypeManCriteria2Request.axleTypeId.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleTypeId As Long?
    Public Property axleTypeName As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleTypesRecordSeq
    Public Property array As AxleTypesRecord()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleKeyNumbersRecord
    ''' <summary>
    ''' axleId and keyNumber together; both axle key-number lookups return this shape.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleId As Long?
    Public Property keyNumber As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleKeyNumbersRecordSeq
    Public Property array As AxleKeyNumbersRecord()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorManufacturers2Record
    ''' <summary>
    ''' Same manuId and manuName pair as AxlesManufacturers2Record, but in the carselection
    ''' namespace.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuId As Long?
    Public Property manuName As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorManufacturers2RecordSeq
    Public Property array As MotorManufacturers2Record()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorIdsRecord
    ''' <summary>
    ''' carType is Integer? here as in the motor search requests; manuId and motorId are Long?.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carType As Integer?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorId As Long?
    ''' <summary>
    ''' motorCode and engineNo are the two String keys taken by the motor criteria and engine-number
    ''' requests.
    ''' </summary>
    Public Property motorCode As String
    Public Property engineNo As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorIdsRecordSeq
    Public Property array As MotorIdsRecord()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VendorIdsRecord
    ''' <summary>
    ''' vendorId is the Long? key taken by VehicleIdsByVendorIdRequest and
    ''' VehicleIdsByVendorId2Request.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property vendorId As Long?
    Public Property vendorName As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VendorIdsRecordSeq
    Public Property array As VendorIdsRecord()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ShortCuts2Record
    ''' <summary>
    ''' linkingTargetId and shortCutId are the two Long? keys that
    ''' LinkedChildNodesAllLinkingTargetShortCutRequest takes beside parentNodeId.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property linkingTargetId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property shortCutId As Long?
    Public Property shortCutName As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ShortCuts2RecordSeq
    Public Property array As ShortCuts2Record()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ChildNodesAllLinkingTarget2Record
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property linkingTargetId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property shortCutId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property parentNodeId As Long?
    ''' <summary>
    ''' assemblyGroupNodeId is Long?, the type the child-node requests take as parentNodeId.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property assemblyGroupNodeId As Long?
    Public Property assemblyGroupName As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ChildNodesAllLinkingTarget2RecordSeq
    Public Property array As ChildNodesAllLinkingTarget2Record()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class GenericArticlesByManufacturer4Record
    ''' <summary>
    ''' brandNo and genericArticleId are Long?; the array forms of ArticleIds2Request take
    ''' genericArticleIds as plain Long, so values need .Value.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brandNo As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property genericArticleId As Long?
    Public Property genericArticleName As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class GenericArticlesByManufacturer4RecordSeq
    Public Property array As GenericArticlesByManufacturer4Record()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticlesByIds2Record
    ''' <summary>
    ''' articleId and articleLinkId are Long? keys; the remaining members are nested objects, each
    ''' Nothing until filled.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleLinkId As Long?
    ''' <summary>
    ''' assignedArticle and directArticle are single nested records rather than sequences, so each
    ''' is either one object or Nothing.
    ''' </summary>
    Public Property assignedArticle As AssignedArticleById2Record
    Public Property directArticle As ArticleDirectSearchById2Record
    ''' <summary>
    ''' Each nested sequence has its own array and empty pair, so one article row can have some
    ''' lists filled and others empty.
    ''' </summary>
    Public Property eanNumbers As EanNumbersRecordSeq
    Public Property oenNumbers As ArticleOENumbersRecordSeq
    Public Property articlePrices As ArticlePricesRecordSeq
    Public Property articlePricesNormalAustausch As ArticlePricesNormalAustauschRecordSeq
    Public Property replacedByNumbers As ReplacedByNumbersRecordSeq
    Public Property mainArticles As MainArticlesRecordSeq
    Public Property immediateInfos As ImmediateInfosRecordSeq
    Public Property immediateAttributs As ImmediateAttributsRecordSeq
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticlesByIds2RecordSeq
    Public Property array As ArticlesByIds2Record()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class RequiredAttributesRecord
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property genericArticleId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrId As Long?
    Public Property attrName As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class RequiredAttributesRecordSeq
    Public Property array As RequiredAttributesRecord()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaAttributesByCriteriaArticlesRecord
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrId As Long?
    Public Property attrName As String
    ''' <summary>
    ''' attrValue is a String even though the numeric and interval filters take Double? values.
    ''' </summary>
    Public Property attrValue As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaAttributesByCriteriaArticlesRecordSeq
    Public Property array As CriteriaAttributesByCriteriaArticlesRecord()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleDocumentsRecord
    ''' <summary>
    ''' articleId and docId are Long?; docName is a String.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property docId As Long?
    Public Property docName As String
    ''' <summary>
    ''' docData is a byte array carried as base64 text by the serializer, so every three bytes
    ''' become four characters; the whole document is held in memory once read.
    ''' </summary>
    Public Property docData As Byte()
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleDocumentsRecordSeq
    Public Property array As ArticleDocumentsRecord()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CoordinatesByArticleDocumentRecord
    ''' <summary>
    ''' articleId and docId repeat the keys of CoordinatesByArticleDocumentRequest.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property docId As Long?
    ''' <summary>
    ''' x and y are Integer?, so under Option Strict On they widen to Long without conversion but
    ''' need .Value to become plain Integer.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property x As Integer?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property y As Integer?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CoordinatesByArticleDocumentRecordSeq
    Public Property array As CoordinatesByArticleDocumentRecord()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleAccessoryList4Record
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property accessoryArticleId As Long?
    Public Property accessoryArticleNo As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleAccessoryList4RecordSeq
    Public Property array As ArticleAccessoryList4Record()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticlePartList2Record
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property partArticleId As Long?
    Public Property partArticleNo As String
    ''' <summary>
    ''' quantity is Integer?, so a row can have no quantity; GetValueOrDefault returns 0 in that
    ''' case, which differs from a stated quantity of 0 only through HasValue.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property quantity As Integer?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticlePartList2RecordSeq
    Public Property array As ArticlePartList2Record()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleLinkedAllLinkingTargetRecord
    ''' <summary>
    ''' Three Long? ids per row: articleId, articleLinkId and linkingTargetId.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleLinkId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property linkingTargetId As Long?
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleLinkedAllLinkingTargetRecordSeq
    Public Property array As ArticleLinkedAllLinkingTargetRecord()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleLinkedAllLinkingTargetManufacturerRecord
    ''' <summary>
    ''' articleId with manuId and manuName, one row per manufacturer link.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleId As Long?
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuId As Long?
    Public Property manuName As String
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleLinkedAllLinkingTargetManufacturerRecordSeq
    Public Property array As ArticleLinkedAllLinkingTargetManufacturerRecord()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleByIdRecordSeq
    Public Property array As VehicleByIdRecord()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleByIds2RecordSeq
    Public Property array As VehicleByIds2Record()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleDirectSearchById2RecordSeq
    Public Property array As ArticleDirectSearchById2Record()
    Public Property empty As Boolean
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleLinkedAllLinkingTargetsByIds2RecordSeq
    Public Property array As ArticleLinkedAllLinkingTargetsByIds2Record()
    Public Property empty As Boolean
End Class
