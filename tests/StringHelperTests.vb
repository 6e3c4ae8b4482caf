''' <summary>
''' Checks StringHelper.GetCharacters for each of the Left, Center and Right options. A center start
''' that falls on a half is rounded to even, a count of zero gives empty strings, and a count larger
''' than the text throws ArgumentOutOfRangeException. An option value outside the three named
''' options returns the text "Error" instead of throwing.
''' </summary>
Public Class StringHelperTests

    Private ReadOnly Helper As New StringHelper
    Private ReadOnly EveryOption As StringHelper.GetCharacterOptions() = {StringHelper.GetCharacterOptions.Left, StringHelper.GetCharacterOptions.Center, StringHelper.GetCharacterOptions.Right}

    <Fact>
    Public Sub CenterRoundsHalfToEven()
        ' 10 / 2 - 3 / 2 = 3.5, which CInt rounds to 4
        Assert.Equal("456", Helper.GetCharacters("0123456789", StringHelper.GetCharacterOptions.Center, 3))
    End Sub

    <Fact>
    Public Sub CountOfZeroGivesEmptyStrings()
        For Each GetOption In EveryOption
            Assert.Equal("", Helper.GetCharacters("HarryPotter", GetOption, 0))
        Next
    End Sub

    <Fact>
    Public Sub CountLargerThanTextThrows()
        For Each GetOption In EveryOption
            Assert.Throws(Of ArgumentOutOfRangeException)(Function() Helper.GetCharacters("abc", GetOption, 5))
        Next
    End Sub

    <Fact>
    Public Sub UnknownOptionGivesError()
        Assert.Equal("Error", Helper.GetCharacters("abc", CType(3, StringHelper.GetCharacterOptions), 1))
    End Sub

End Class
