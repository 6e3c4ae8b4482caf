Option Explicit On
Option Strict On

Public Class StringHelper

    'ENUMS
    Public Enum GetCharacterOptions
        Left
        Center
        Right
    End Enum


    ''' <summary>
    ''' HowManyCharacters must be between 0 and Text.Length, or Substring throws
    ''' ArgumentOutOfRangeException. A count of 0 returns an empty string.
    ''' </summary>
    Public Function GetCharacters(ByVal Text As String, _
       ByVal GetOption As GetCharacterOptions, ByVal HowManyCharacters As Integer) As String
        'This function returns characters that are requested by the calling module
        'syntax would look like (.GetCharacters("NAME", GetCharacterOptions.Center, 3)
        'HowManyCharacters is passed from the numericUpDown control.Value

        Dim FoundCharacters As String = ""
        Dim StringLength As Integer = Text.Length

        Select Case GetOption

            Case GetCharacterOptions.Left
                'Assuming text "HarryPotter", 5
                'Read 5 characters from zero index -these are zero based indexes, so zero would mean count from beginning
                'i.e. start at point zero and return the five characters that follow
                'Syntax is Text.Substring(StartIndex, LengthOfString)

                FoundCharacters = Text.Substring(0, HowManyCharacters)

            ' Example: length 11 and 5 characters gives 5.5 - 2.5 = 3, so indexes 3 to 7. CInt
            ' rounds halves to even, so length 10 and 3 characters gives 3.5 and a start of 4.
            Case GetCharacterOptions.Center
                'To get the center characters--remember that you are dealing with index numbers
                'Subtract half the number of characters from half the length of the string
                'and round the result to get the starting index

                FoundCharacters = Text.Substring(CInt(StringLength / 2 - HowManyCharacters / 2), HowManyCharacters)


            ' "HarryPotter" with 5 starts at 11 - 5 = 6 and returns "otter".
            Case GetCharacterOptions.Right
                'Start at the string length minus the number of characters requested
                FoundCharacters = Text.Substring(StringLength - HowManyCharacters, HowManyCharacters)

            ' Reached only for an integer cast to GetCharacterOptions that is not Left, Center or
            ' Right.
            Case Else
                FoundCharacters = "Error"


        End Select

        Return FoundCharacters

    End Function

End Class
