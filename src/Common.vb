' Converts whole numbers into English words and holds clock and angle fields shared across the
' program. Main prints one large value, then the values around one hundred million, where the
' Million branch takes over, each beside its words. WriteNumber recurses by magnitude: it takes
' off the highest group and hands the remainder down with a raised Level, so a zero remainder
' yields nothing instead of Zero.
Imports System

Module Common
    ''' <summary>
    ''' Read once when the module initializes; the second, minute and hour fields below copy that
    ''' single snapshot.
    ''' </summary>
    Public TimeNow As System.DateTime = System.DateTime.Now
    Public mySec As Integer = TimeNow.Second
    Public myMin As Integer = TimeNow.Minute
    Public myHour As Integer = TimeNow.Hour

    Public FirstMin As Boolean = True
    Public FirstHour As Boolean = True

    Public sAppPAth As String = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)

    Public myxAngel, myyAngel As Double
    Public myxMinAngel, myyMinAngel As Double
    Public myxHourAngel, myyHourAngel As Double

    Public myxLength, myyLength As Double
    Public myxMinLength, myyMinLength As Double
    Public myxHourLength, myyHourLength As Double

    Public MinTick As Object = True
    Public HourTick As Object = False
    Public FirstDamnedTick As Boolean = True

    Sub Main()
        Console.WriteLine(WriteNumber(987654321012345678))
        For i As Long = 99999999 To 100000001
            Console.WriteLine(i.ToString & vbTab & "[" & WriteNumber(i) & "]")
        Next
        Console.ReadKey()
    End Sub

    Dim nums() As String = New String() {"", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten", "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Ninteen"}
    Dim tens() As String = New String() {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninty"}
    '@Comment    : Function to Write Number
    '@param Number, Level : Represent value number and level
    Public Function WriteNumber(ByVal Number As Long, Optional ByVal Level As Long = 0) As String
        ' Level is zero only on the outermost call, so Zero appears just for an input of 0, while
        ' a zero remainder deeper down adds no words.
        If (Level = 0) And (Number = 0) Then Return "Zero"
        If Level > 0 And Number = 0 Then Return ""
        If Number < 0 Then Return "Negative " & WriteNumber(Math.Abs(Number))
        Select Case Number
            Case Is < 20 : Return nums(Number) & " "
            Case 20 To 99 : Return tens(Number \ 10) & " " & WriteNumber(Number Mod 10, Level + 1)
            ' For 345 this gives Three Hundred, then and, then WriteNumber(45) yields Forty plus
            ' Five, ending in a trailing space.
            Case 100 To 999 : Return nums(Number \ 100) & " Hundred " & IIf(Number Mod 100 = 0, "", "and ") & WriteNumber(Number Mod 100, Level + 1)
            Case 1000 To 999999 : Return WriteNumber(Number \ 1000, Level + 1) & "Thousand " & IIf(Number Mod 1000 = 0, "", " ") & WriteNumber(Number Mod 1000, Level + 1)
            Case 1000000 To 999999999999 : Return WriteNumber(Number \ 1000000, Level + 1) & "Million " & IIf(Number Mod 1000000.0 = 0, "", " ") & WriteNumber(Number Mod 1000000.0, Level + 1)
            Case Is >= 1000000000000 : Return WriteNumber(Number \ 1000000000000, Level + 1) & "Billion " & IIf(Number Mod 1000000000000 = 0, "", " ") & WriteNumber(Number Mod 1000000000000, Level + 1)
            Case Else : Return ""
        End Select
    End Function
End Module
