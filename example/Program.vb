' Does a caller's part: creates RES and prints one value of one table.
Module Program

    Sub Main(ByVal args() As String)
        If args.Length < 2 Then
            Console.WriteLine("usage: dotnet run --project example -- <KAResourceType name> <key> [lanID]")
            Return
        End If

        Dim resType As KAResourceType = CType([Enum].Parse(GetType(KAResourceType), args(0)), KAResourceType)
        Dim lanID As Integer = 0
        If args.Length > 2 Then lanID = CInt(args(2))

        Console.WriteLine(New RES().GetResourceString(resType, args(1), lanID))
    End Sub

End Module
