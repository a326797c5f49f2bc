''' <summary>
''' Checks the text lookup behind a COM-visible class, using both direct .NET calls and late-bound
''' COM calls. Each test first calls IniDLL, and the tests expect LoadText to return stored strings,
''' return Nothing for empty slots, and throw for numbers outside the table. They also pin the COM
''' GUIDs.
''' </summary>
Public Class SPC_Sprach_DLLTests

    ''' <summary>
    ''' Each test gets a fresh initialised instance, so writes to Texte in one test cannot leak into
    ''' another.
    ''' </summary>
    Private Shared Function Loaded() As SPC_Sprach_DLL
        Dim dll As New SPC_Sprach_DLL()
        dll.IniDLL()
        Return dll
    End Function

    <Fact>
    Public Sub LoadTextReturnsTheStoredTextsWithTheirSpaces()
        Dim dll = Loaded()
        Assert.Equal("English", dll.LoadText(102))
        Assert.Equal("Danish", dll.LoadText(160))
        Assert.Equal("Should the current sample be continued under the actual ", dll.LoadText(822))
        Assert.Equal("Access denied", dll.LoadText(3201))
    End Sub

    <Fact>
    Public Sub MissingNumbersGiveNothingAndOutOfRangeNumbersThrow()
        Dim dll = Loaded()
        Assert.Null(dll.LoadText(136))
        ' An instance that skipped IniDLL returns Nothing even for 102.
        Assert.Null(New SPC_Sprach_DLL().LoadText(102))
        Assert.Throws(Of IndexOutOfRangeException)(Function() dll.LoadText(-1))
        ' 3201 still resolves, while 3301 falls outside the table's bounds.
        Assert.Throws(Of IndexOutOfRangeException)(Function() dll.LoadText(3301))
    End Sub

    <Fact>
    Public Sub NetCallersCanOverwriteTexteInTheirOwnInstance()
        Dim dll = Loaded()
        Dim other = Loaded()
        dll.Texte(102) = "British"
        Assert.Equal("British", dll.LoadText(102))
        ' Texte belongs to each instance, so the other instance keeps "English".
        Assert.Equal("English", other.LoadText(102))
    End Sub

    <Fact>
    Public Sub ComCallersReachTheClassLateBoundUnderItsIdentity()
        ' CreateObject works only if the class is registered for COM under this name.
        Dim dll As Object = CreateObject("SPC_DLL2_GB.SPC_Sprach_DLL")
        dll.IniDLL()
        Assert.Equal("German", dll.LoadText(101))

        Dim comInterface = GetType(SPC_Sprach_DLL).GetInterface("_SPC_Sprach_DLL")
        ' Changing either GUID breaks this test.
        Assert.Equal(New Guid("7fe068a0-29ba-4d18-b27d-516ee3cf0ffe"), comInterface.GUID)
        Assert.NotNull(comInterface.GetMethod("IniDLL"))
        Assert.NotNull(comInterface.GetMethod("LoadText"))
        Assert.Equal(New Guid("6d730df6-b998-4054-ab14-6cd403ec1713"), GetType(SPC_Sprach_DLL).GUID)
    End Sub

End Class
