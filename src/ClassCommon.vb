Imports System.Data.SqlClient
Imports System.Data.SqlDbType
Imports System.Text

Public Class ClassCommon
    ''' <summary>
    ''' Set by global_Name and shared process-wide, so every caller sees the latest values.
    ''' </summary>
    Public Shared UserName As String
    Public Shared Designation As String
    ''' <summary>
    ''' All methods share one connection; each query closes it, opens it, and closes it again in
    ''' Finally, so it stays closed between calls.
    ''' </summary>
    Public Shared con As New SqlConnection(My.Settings.ConnString)
    Public Shared cmd As New SqlCommand()
    Public Shared Sub global_Name(ByVal Name As String, ByVal profile As String)
        UserName = Name
        Designation = profile
    End Sub

    ''' <summary>
    ''' Fills a DataTable from the SQL text through an adapter on the shared connection; exceptions
    ''' are rethrown after the connection is closed.
    ''' </summary>
    Public Shared Function return_dt(ByVal sql As String) As DataTable
        Try
            con.Close()
            con.Open()
            cmd.CommandText = sql

            Dim Dt As New DataTable
            Using ss As New SqlDataAdapter(sql, con)
                ss.Fill(Dt)
            End Using
            Return Dt
        Catch ex As Exception
            Throw
        Finally
            con.Close()
        End Try
    End Function
    ''' <summary>
    ''' Runs a non-query on the shared command and returns the affected row count; with no declared
    ''' return type the count comes back as Object.
    ''' </summary>
    Public Shared Function execute_query(ByVal sql As String)
        Dim i As Integer
        Try
            con.Close()
            con.Open()
            cmd.CommandText = sql
            cmd.Connection = con
            i = cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            Throw
        Finally
            con.Close()
        End Try
        Return i
    End Function
    ''' <summary>
    ''' The values go in as the parameters @p0, @p1, ... of the SQL, in the order they are given.
    ''' </summary>
    Public Shared Function return_dt(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        con.Close()
        con.Open()
        Try
            Dim Dt As New DataTable
            Using ss As New SqlDataAdapter(WithValues(sql, values))
                ss.Fill(Dt)
            End Using
            Return Dt
        Finally
            con.Close()
        End Try
    End Function
    Public Shared Function execute_query(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        con.Close()
        con.Open()
        Try
            Return WithValues(sql, values).ExecuteNonQuery()
        Finally
            con.Close()
        End Try
    End Function
    Private Shared Function WithValues(ByVal sql As String, ByVal values() As Object) As SqlCommand
        Dim c As New SqlCommand(sql, con)
        For i As Integer = 0 To values.Length - 1
            c.Parameters.AddWithValue("@p" & i, values(i))
        Next
        Return c
    End Function
    ''' <summary>
    ''' Each reader row becomes one item: column 0 is its text and later columns are subitems in
    ''' order, with DBNull shown as ""; the reader is read to its end but not closed.
    ''' </summary>
    Public Shared Sub FillListView(ByRef lvList As ListView, ByRef myData As SqlDataReader)
        While myData.Read
            Dim lvtListView As New ListViewItem
            Dim strtext As String = IIf(myData.IsDBNull(0), "", myData.GetValue(0))

            lvtListView.Text = strtext

            For i = 1 To myData.FieldCount - 1
                If myData.IsDBNull(i) Then
                    lvtListView.SubItems.Add("")
                Else
                    lvtListView.SubItems.Add(myData.GetValue(i))
                End If
            Next
            lvList.Items.Add(lvtListView)
        End While

    End Sub
    ''' <summary>
    ''' One Random instance serves both generators, so repeated calls draw from one sequence instead
    ''' of reseeding.
    ''' </summary>
    Private Shared objRnd As New Random
    Public Shared Function GenerateRandomInteger(ByVal intMin As Integer, ByVal intMax As Integer) As Integer
        ' The upper bound is exclusive: (1, 10) yields 1 to 9.
        Return objRnd.Next(intMin, intMax)
    End Function
    Public Shared Function GenerateRandomString(ByVal intLenghtOfString As Integer) As String
        Dim strCharacter As Char
        Dim sbRandomString As New Text.StringBuilder
        For intCount As Integer = 0 To intLenghtOfString - 1
            ' NextDouble is in [0,1), so Floor(26 * it) is 0 to 25 and adding 65 gives 'A' to 'Z';
            ' a length of zero or less returns an empty string.
            strCharacter = Convert.ToChar(Convert.ToInt32(Math.Floor(26 * objRnd.NextDouble)) + 65)
            sbRandomString.Append(strCharacter)
        Next
        Return sbRandomString.ToString()
    End Function
    Public Shared Function MD5Encrypt(ByVal stra As String) As String
        Dim ss As String = ""
        Dim MD5o As New System.Security.Cryptography.MD5CryptoServiceProvider
        Dim ostr() As Byte = System.Text.Encoding.UTF8.GetBytes(stra)

        Dim b As Byte()
        b = MD5o.ComputeHash(ostr)
        MD5o.Clear()
        For i As Integer = 0 To b.Length - 1
            ' Each hash byte becomes two lowercase hex digits, e.g. 10 gives "a" padded to "0a",
            ' so the 16-byte digest yields 32 characters.
            ss = ss & b(i).ToString("x").PadLeft(2, "0")
        Next

        Return ss
    End Function
    ''' <summary>
    ''' Numbers days continuously with 1 January 2012 as day 1, adding or subtracting whole years,
    ''' each counted as 366 days when it divides evenly by 4.
    ''' </summary>
    Public Shared Function CalDate(ByVal dy As DateTime) As Integer
        Dim l As Integer
        Dim Yr As Integer = dy.Date.Year
        Dim DA As Integer = dy.DayOfYear
        If Yr > 2012 Then
            l = 0
            For s = 2012 To Yr - 1
                Dim x As Double = 0
                x = (s / 4)
                Dim y2 As Integer = 0
                y2 = Math.Floor(x)
                ' A floor below the quotient means the year is not a multiple of 4. For 5 January
                ' 2014: 366 (2012) + 365 (2013) + 5 = 736.
                If y2 < x Then
                    l = l + 365
                Else
                    l = l + 366
                End If
            Next
            DA = l + DA
        End If
        If Yr < 2012 Then
            Dim c As Integer = 0
            For s = Yr To 2011
                Dim x As Double = 0
                x = (s / 4)
                Dim y2 As Integer = 0
                y2 = Math.Floor(x)
                If y2 < x Then
                    c = c - 365
                Else
                    c = c - 366
                End If
            Next
            ' For 1 January 2011: c = -365 and DA = -364, so 31 December 2011 lands on 0, just
            ' before 2012's day 1.
            DA = c + DA
        End If
        Return DA
    End Function

    ''' <summary>
    ''' Writes st to A1, stt to A3, headers to row 5 and grid rows from row 6 to 1000, then repeats
    ''' titles and headers on the next sheet.
    ''' </summary>
    Public Shared Function ExpToExcel(ByVal dgv As DataGridView, ByVal st As String, ByVal stt As String)
        Dim objApp As Object = CreateObject("Excel.Application") 'create excel object
        If objApp Is Nothing Then
            MsgBox("It appears that Excel is not installed on this machine. This operation requires MS Excel to be installed on this machine.", MsgBoxStyle.Critical)
            Return 0 'Means excel is not installed
        End If


        objApp.Visible = True
        ' Each sheet takes 995 data rows; at least ten sheets are created, e.g. 2500 rows gives
        ' 2500 \ 995 + 1 = 3, so still ten.
        objApp.SheetsInNewWorkbook = Math.Max(10, dgv.Rows.Count \ 995 + 1)


        objApp.Workbooks.Add() ' create workbook
        objApp.Worksheets(1).Select()

        objApp.cells(1, 1).value = st
        objApp.cells(3, 1).value = stt

        Dim i, cnt As Integer
        i = 1
        'Write header row
        For Each col As DataGridViewColumn In dgv.Columns
            objApp.Cells(5, i).Value = col.HeaderText
            i += 1
        Next
        i = 6
        cnt = 0
        Dim j As Integer = 2

        For Each row As DataGridViewRow In dgv.Rows
            Dim k As Integer = 1
            For Each cell As DataGridViewCell In row.Cells
                objApp.Cells(i, k).Value = cell.Value 'should be faster than using range of cells
                k += 1
            Next

            i += 1 'increase output row position
            cnt += 1 'increase row count

            If i > 1000 Then
                'change active sheet every 1000 rows
                objApp.Worksheets(j).Select()

                objApp.cells(1, 1).value = st
                objApp.cells(3, 1).value = stt

                Dim m As Integer = 1
                'Write header row
                For Each col As DataGridViewColumn In dgv.Columns
                    objApp.Cells(5, m).Value = col.HeaderText
                    m += 1
                Next
                j += 1
                i = 6
            End If

            ' The loop exits once Rows.Count - 1 rows are written, so the grid's last row is not
            ' exported.
            If cnt = dgv.Rows.Count - 1 Then
                Exit For
            End If
        Next

        ' Excel is not quit here, so the visible workbook remains open for the user.
        If System.Runtime.InteropServices.Marshal.IsComObject(objApp) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(objApp)

        MsgBox("Export to Excel Complete", MsgBoxStyle.Information)

    End Function
    Public Shared Function fyear(ByVal dy As Date) As Integer
        Return dy.Year
    End Function
End Class
