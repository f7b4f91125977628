' Usage: TecdocExample <service address, e.g. http://127.0.0.1:8095/>
Imports System.ServiceModel
Imports ValteTec.Service.TecdocService

Module Program
    Sub Main(ByVal args As String())
        ' The endpoint comes from the first argument with no check, so starting without one throws
        ' IndexOutOfRangeException. BasicHttpBinding sends plain SOAP over HTTP, which the
        ' rpc/encoded contract uses.
        Dim client As New TecdocToCatClient(New BasicHttpBinding(), New EndpointAddress(args(0)))

        ' Each reply is unwrapped through .data.array. A reply whose data or array is Nothing
        ' makes the loop throw NullReferenceException.
        For Each language In client.getLanguages(New LanguagesRequest With {.lang = "en"}).data.array
            Console.WriteLine("language {0}: {1}", language.languageCode, language.languageName)
        Next

        Dim found = client.getVehicleIdsByCarTypeManuIdTerm(New VehicleIdsByCarTypeManuIdTermRequest With {.carType = 1, .manuId = 5, .term = "sprint"}).data.array
        ' carId is read through .Value, which throws InvalidOperationException for an entry
        ' returned without an id. These ids drive the getVehicleByIds2 call below, so an empty
        ' search sends an empty carIds array.
        Dim carIds = found.Select(Function(vehicle) vehicle.carId.Value).ToArray()
        Console.WriteLine("vehicles found for 'sprint': {0}", String.Join(", ", carIds))
        For Each vehicle In client.getVehicleByIds2(New VehicleByIds2Request With {.carIds = carIds}).data.array
            Console.WriteLine("vehicle {0}: {1} {2} {3}", vehicle.carId, vehicle.vehicleDetails.manuName, vehicle.vehicleDetails.modelName, vehicle.vehicleDetails.typeName)
        Next

        For Each article In client.getArticlesByIds2(New ArticlesByIdsRequest With {.articleIds = {9101, 9102}}).data.array
            Console.WriteLine("article {0}: {1} {2}", article.articleId, article.directArticle.articleNo, article.directArticle.articleName)
        Next
    End Sub
End Module
