Imports System.Text

Module ModuleRandom
    Sub Main()
        'Explained in my example 1
        Dim newInt As Integer = GenerateRandomInteger(1000, 9999)

        'Explained in my example 2
        Dim newString As String = GenerateRandomString(16)

    End Sub

    'Example 1
    Private Function GenerateRandomInteger(ByVal intMin As Integer, ByVal intMax As Integer) As Integer
        ' The upper bound of Next is exclusive, so (1000, 9999) yields 1000 to 9998.
        Dim rndInt As New Random
        'generate random number between minValue and maxValue
        Return rndInt.Next(intMin, intMax)
    End Function

    'Example 2
    Private Function GenerateRandomString(ByVal intLenghtOfString As Integer) As String
        'Declare variables
        Dim rndString As New StringBuilder
        Dim intTemp As Integer
        Dim rndLetter As Char
        ' NextDouble is below 1, so the floor of 26 times it is 0 to 25, and adding 65 gives A to
        ' Z.
        Dim objRandom As New Random


        ' A length of zero or less skips the loop and returns an empty string.
        For intTemp = 0 To intLenghtOfString - 1
            'constrict the range of the random number from 65 to 90 and convert it to a character
            rndLetter = Convert.ToChar(Convert.ToInt32(Math.Floor((90 - 65 + 1) * objRandom.NextDouble())) + 65)
            'append the letter
            rndString.Append(rndLetter)
        Next

        Return rndString.ToString()

    End Function
End Module
