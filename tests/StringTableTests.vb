Imports System.Text

' One class, so that no two tests that replace the table's arrays run in parallel.
Public Class StringTableTests
    Implements IDisposable

    ''' <summary>
    ''' Captured when each test's instance is built, so Dispose can put back the program's own table
    ''' after a test swaps it out.
    ''' </summary>
    Private ReadOnly ownData As Byte() = StringTable.EncodedData
    Private ReadOnly ownCache As String() = StringTable.Cache

    Public Sub Dispose() Implements IDisposable.Dispose
        StringTable.EncodedData = ownData
        StringTable.Cache = ownCache
    End Sub

    Private Shared Function Getter(number As Integer) As String
        Return CallByName(New StringTable(), "GetString" & number, CallType.Method)
    End Function

    ' 5477 bytes, each an ASCII letter that differs from its neighbours, with one 3-byte UTF-8
    ' character in text 28's range, bytes 384 to 386.
    Private Shared Function TestTable() As Byte()
        Dim data(5476) As Byte
        For i As Integer = 0 To data.Length - 1
            ' Byte i is the letter 'A' plus i mod 26, for example 27 gives 'B', so neighbouring
            ' bytes always differ and any range boundary that is off by one byte changes the
            ' joined text.
            data(i) = CByte(AscW("A"c) + i Mod 26)
        Next
        ' Overwrites bytes 384 to 386 with the three UTF-8 bytes of "€".
        Encoding.UTF8.GetBytes("€").CopyTo(data, 384)
        Return data
    End Function

    <Fact>
    Public Sub EveryGetterServesItsTextFromTheProgramsOwnTable()
        ' Covers numbers 0 to 436, the same span the cache arrays below hold.
        For number As Integer = 0 To 436
            Assert.NotNull(Getter(number))
        Next
        Assert.Equal(New String(ChrW(0), 15), StringTable.GetString436())
    End Sub

    <Fact>
    Public Sub EveryGetterReadsExactlyItsOwnRange()
        Dim data As Byte() = TestTable()
        StringTable.EncodedData = data
        ' A fresh 437-slot cache, so no text already cached from the real table is returned
        ' instead of being decoded from the test data.
        StringTable.Cache = New String(436) {}
        Dim joined As New StringBuilder()
        For number As Integer = 0 To 436
            joined.Append(Getter(number))
        Next
        Assert.Equal(Encoding.UTF8.GetString(data), joined.ToString())
        Assert.Equal("€", StringTable.GetString28())
    End Sub

    <Fact>
    Public Sub ATextIsDecodedOnceThenReused()
        StringTable.EncodedData = TestTable()
        StringTable.Cache = New String(436) {}
        Dim first As String = StringTable.GetString1()
        ' Swapping the data means a second decode would produce a new string object, so
        ' Assert.Same shows the cached one was returned.
        StringTable.EncodedData = New Byte(5476) {}
        Assert.Same(first, StringTable.GetString1())
    End Sub

    <Fact>
    Public Sub AFailedDecodeLeavesTheSlotEmptyAndIsTriedAgain()
        StringTable.Cache = New String(436) {}
        StringTable.EncodedData = Nothing
        Assert.Throws(Of ArgumentNullException)(Function() StringTable.GetString2())
        ' The exception leaves slot 2 Nothing rather than holding a partial or placeholder value.
        Assert.Null(StringTable.Cache(2))
        Dim data As Byte() = TestTable()
        StringTable.EncodedData = data
        ' Text 2 is the 12 bytes starting at byte 33, that is bytes 33 to 44.
        Assert.Equal(Encoding.UTF8.GetString(data, 33, 12), StringTable.GetString2())
    End Sub
End Class
