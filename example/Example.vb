' The library's one example: the endpoint comes from App.config. It looks up the vehicle ids given
' on its command line, then asks for the languages asynchronously.
Module Example
    Sub Main(ByVal args() As String)
        Dim service As New TecdocToCatService()
        Dim request As New VehicleByIds2Request With {.carIds = New LongList With {.array = Array.ConvertAll(args, AddressOf Long.Parse)}, .lang = "en", .country = "de"}
        For Each record As VehicleByIds2Record In service.getVehicleByIds2(request).data.array
            Console.WriteLine("carId " & record.carId & ": " & record.vehicleDetails2.manuName)
        Next

        Dim done As New ManualResetEvent(False)
        AddHandler service.getLanguagesCompleted,
            Sub(sender As Object, e As getLanguagesCompletedEventArgs)
                If e.Error IsNot Nothing Then
                    Console.WriteLine("languages failed: " & e.Error.Message)
                Else
                    For Each language As LanguagesRecord In e.Result.data.array
                        Console.WriteLine("language " & language.languageCode & ": " & language.languageName)
                    Next
                End If
                done.Set()
            End Sub
        service.getLanguagesAsync(New LanguagesRequest With {.lang = "en"})
        done.WaitOne()
    End Sub
End Module
