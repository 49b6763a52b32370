' Calls an operation as a caller fills its request: every text "sent <name>", every number 7,
' and every list the ids 11 and 22; then checks what came back against what was sent.
Friend Module Calls
    ''' <summary>
    ''' The ids that every list in a request carries and, by position, the ids that the returned
    ''' records must carry. AssertAnswers expects two records whenever a request holds a list.
    ''' </summary>
    Public ReadOnly Ids As Long() = {11, 22}

    ''' <summary>
    ''' Returns the public method of TecdocToCatService with exactly this name. GetMethod returns
    ''' Nothing when there is no such method, and it throws AmbiguousMatchException when the name is
    ''' overloaded.
    ''' </summary>
    Public Function Method(ByVal operation As String) As MethodInfo
        Return GetType(TecdocToCatService).GetMethod(operation)
    End Function

    ''' <summary>
    ''' Builds the request from the type of the operation's first parameter, so it needs an
    ''' operation that takes one. Each public property is filled by its type, and properties of any
    ''' other type keep their defaults. For example, a String "lang" becomes "sent lang" and an
    ''' Integer? "provider" becomes 7.
    ''' </summary>
    Public Function RequestFor(ByVal operation As String) As Object
        Dim request As Object = Activator.CreateInstance(Method(operation).GetParameters()(0).ParameterType)
        For Each member As PropertyInfo In request.GetType().GetProperties()
            ' Unwraps Nullable(Of T), so Long? and Integer? are filled like Long and Integer. The
            ' two-argument If returns the first value unless it is Nothing.
            Dim type As Type = If(Nullable.GetUnderlyingType(member.PropertyType), member.PropertyType)
            If type Is GetType(String) Then
                member.SetValue(request, "sent " & member.Name)
            ElseIf type Is GetType(Long) OrElse type Is GetType(Integer) Then
                ' ChangeType boxes 7 as exactly the property's type, for example 7L for a Long.
                member.SetValue(request, Convert.ChangeType(7, type))
            ElseIf type Is GetType(LongList) Then
                member.SetValue(request, New LongList With {.array = Ids})
            ElseIf type Is GetType(StringList) Then
                ' The same two ids as text: "11" and "22".
                member.SetValue(request, New StringList With {.array = Array.ConvertAll(Ids, Function(id) id.ToString())})
            ElseIf type.GetProperty("array") IsNot Nothing Then
                Dim pairs As Array = Array.CreateInstance(type.GetProperty("array").PropertyType.GetElementType(), Ids.Length)
                For index As Integer = 0 To Ids.Length - 1
                    pairs.SetValue(Activator.CreateInstance(pairs.GetType().GetElementType()), index)
                Next
                Dim sequence As Object = Activator.CreateInstance(type)
                type.GetProperty("array").SetValue(sequence, pairs)
                member.SetValue(request, sequence)
            End If
        Next
        Return request
    End Function

    ' Calls the synchronous function, as a caller's code would, and checks the answer.
    Public Sub AssertRoundTrip(ByVal service As TecdocToCatService, ByVal operation As String)
        Dim request As Object = RequestFor(operation)
        Dim response As Object
        Try
            ' Invoke wraps whatever the operation throws in TargetInvocationException.
            response = Method(operation).Invoke(service, New Object() {request})
        Catch ex As TargetInvocationException
            ' Rethrows the inner exception, so a failing test reports the SoapException or
            ' WebException itself.
            Throw ex.InnerException
        End Try
        AssertAnswers(request, response)
    End Sub

    ' The response answers the request: status 200 "OK"; one record of the right type for each
    ' id of the first list sent (or one where none is sent), carrying that id and the values sent
    ' under the same names; and every field of the records and of their nested records arrived.
    Public Sub AssertAnswers(ByVal request As Object, ByVal response As Object)
        Dim type As Type = response.GetType()
        Assert.Equal(200, type.GetProperty("status").GetValue(response))
        Assert.Equal("OK", type.GetProperty("statusText").GetValue(response))
        Dim data As PropertyInfo = type.GetProperty("data")
        ' A response without "data" is itself the record. It is checked at depth 2, so its fields
        ' are compared with the request but nested objects are not entered.
        If data Is Nothing Then
            AssertRecord(request, response, Nothing, Nothing, 2)
            Return
        End If
        ' The list is the first request property, in the order GetProperties yields, whose type
        ' has an "array" property. Array.Find gives Nothing when there is none.
        Dim list As PropertyInfo = Array.Find(request.GetType().GetProperties(), Function(member) member.PropertyType.GetProperty("array") IsNot Nothing)
        Dim records As Array = CType(data.PropertyType.GetProperty("array").GetValue(data.GetValue(response)), Array)
        ' The array's runtime type must equal the declared type exactly.
        Assert.Equal(data.PropertyType.GetProperty("array").PropertyType, records.GetType())
        Assert.Equal(If(list Is Nothing, 1, Ids.Length), records.Length)
        ' The sequence's "empty" flag must read False for a filled answer.
        Assert.False(CType(data.PropertyType.GetProperty("empty").GetValue(data.GetValue(response)), Boolean))
        For index As Integer = 0 To records.Length - 1
            ' A trailing "s" is dropped from the list's name, so "vehicleIds" becomes "vehicleId".
            ' A record field of that name must then hold the id at the record's position.
            Dim itemName As String = If(list Is Nothing, Nothing, list.Name.Substring(0, list.Name.Length - If(list.Name.EndsWith("s"), 1, 0)))
            ' Depth 1 lets AssertRecord go one level down into nested objects.
            AssertRecord(request, records.GetValue(index), itemName, If(list Is Nothing, Nothing, CObj(Ids(index))), 1)
        Next
    End Sub

    ''' <summary>
    ''' Applies the first matching check to each record property. A same-named primitive or String
    ''' sent value must come back converted, so a sent 7 equals a Long 7L. A field named after the
    ''' list item must hold the id. A String or Nullable field must be present. A Byte() field must
    ''' be non-empty. At depth 1, a class field must be present and is checked again at depth 2.
    ''' Every other property goes unchecked.
    ''' </summary>
    Private Sub AssertRecord(ByVal request As Object, ByVal record As Object, ByVal itemName As String, ByVal id As Object, ByVal depth As Integer)
        For Each member As PropertyInfo In record.GetType().GetProperties()
            Dim value As Object = member.GetValue(record)
            Dim sent As PropertyInfo = request.GetType().GetProperty(member.Name)
            Dim sentValue As Object = If(sent Is Nothing, Nothing, sent.GetValue(request))
            Dim type As Type = If(Nullable.GetUnderlyingType(member.PropertyType), member.PropertyType)
            ' Both the record field and the sent value must be primitive or String, so a LongList
            ' sent under a field's name falls through to the later checks.
            If sentValue IsNot Nothing AndAlso (type.IsPrimitive OrElse type Is GetType(String)) AndAlso (sentValue.GetType().IsPrimitive OrElse TypeOf sentValue Is String) Then
                Assert.True(Equals(Convert.ChangeType(sentValue, type), value), member.Name & " should be what was sent")
            ElseIf member.Name = itemName AndAlso type.IsPrimitive OrElse member.Name = itemName AndAlso type Is GetType(String) Then
                ' Converting the Long id to String gives "11" for the records answering the
                ' StringList variants.
                Assert.True(Equals(Convert.ChangeType(id, type), value), member.Name & " should be the id sent")
            ElseIf type Is GetType(String) OrElse Nullable.GetUnderlyingType(member.PropertyType) IsNot Nothing Then
                Assert.True(value IsNot Nothing, member.Name & " should have arrived")
            ElseIf type Is GetType(Byte()) Then
                Assert.True(value IsNot Nothing AndAlso CType(value, Byte()).Length > 0, member.Name & " should have arrived non-empty")
            ElseIf depth = 1 AndAlso type.IsClass AndAlso Not type.IsArray AndAlso Not (type Is GetType(LongList) OrElse type Is GetType(StringList)) Then
                Assert.True(value IsNot Nothing, member.Name & " should have arrived")
                If type.GetProperty("array") Is Nothing Then
                    AssertRecord(request, value, itemName, id, 2)
                Else
                    Dim nested As Array = CType(type.GetProperty("array").GetValue(value), Array)
                    For index As Integer = 0 To nested.Length - 1
                        ' Nested elements are paired with Ids by position, in the same way as
                        ' top-level records.
                        AssertRecord(request, nested.GetValue(index), itemName, If(itemName Is Nothing, Nothing, CObj(Ids(index))), 2)
                    Next
                End If
            End If
        Next
    End Sub
End Module
