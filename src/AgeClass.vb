''' <summary>
''' Turns a birth date into completed years and months as "years,months"; any error yields an empty
''' string.
''' </summary>
Public Class AgeClass
    Public Function CalculateAge(ByVal dtDateOfBirth As DateTime) As String
        On Error GoTo L0
        Dim iMonth, iYear As Integer
        Dim date1, date2 As Long
        date1 = DatePart(DateInterval.Day, dtDateOfBirth)
        date2 = DatePart(DateInterval.Day, Now)
        iYear = DateDiff(DateInterval.Month, dtDateOfBirth, Now) \ 12
        iMonth = DateDiff(DateInterval.Month, dtDateOfBirth, Now) Mod 12
        ' DateDiff counts month boundaries, so an unfinished month is dropped: born 15th, today
        ' 10th, 288 months gives 24,0, then 23,11.
        If date2 < date1 Then
            If iMonth = 0 Then
                iYear = iYear - 1
                iMonth = iMonth + 11
            Else
                iMonth = iMonth - 1
            End If
        End If
        Return iYear & "," & iMonth
L0:     Return ""
    End Function
End Class
