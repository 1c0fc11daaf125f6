' Prints, for each number given on the command line, that number and the text of
' StringTable.GetString<number>().
Module Program
    Sub Main(args As String())
        For Each number As String In args
            Dim text As String = CallByName(New StringTable(), "GetString" & number, CallType.Method)
            Console.WriteLine(number & ": """ & text & """")
        Next
    End Sub
End Module
