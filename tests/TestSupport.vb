Imports System.Reflection

''' <summary>
''' Points the program at the SQL Server stand-in that scripts/test.sh starts on port 14330, and
''' empties the tables before a test (TblUID keeps labadmin, password admin123).
''' </summary>
Public Module TestDb
    Public Sub Reset()
        ClassCommon.con.Close()
        ClassCommon.con.ConnectionString = "Data Source=127.0.0.1,14330;Initial Catalog=lab_db;User Id=lab_user;Password=lab_pass"
        For Each table In {"TblTestMaster", "TblChemical", "TblPrinter", "TblDoc", "TblPatientTestentry", "TblPathReport", "TblCltrReport", "TblMotivatorVoucher", "TblAcMotivationVoucherDetails"}
            ClassCommon.execute_query("delete from " & table)
        Next
        ClassCommon.execute_query("delete from TblUID")
        ClassCommon.execute_query("insert into TblUID(cID,cPassword,nADM) values(@p0,@p1,1)", ClassCommon.MD5Encrypt("labadmin"), ClassCommon.MD5Encrypt("admin123"))
        UID = "labadmin"
        ADM = 1
    End Sub

    ''' <summary>
    ''' The grid's rows, new row left out, each as its cell values joined by "|".
    ''' </summary>
    Public Function Grid(ByVal dgv As DataGridView) As String()
        Return dgv.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))).ToArray()
    End Function

    ''' <summary>
    ''' Runs a form's private event handler (target, e), or a control's protected On... method (e).
    ''' </summary>
    Public Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        Dim m As MethodInfo = target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance)
        m.Invoke(target, If(m.GetParameters().Length = 2, {target, e}, {e}))
    End Sub
End Module

''' <summary>
''' Answers every modal window (message box, print preview) that the code under test opens, and
''' keeps the message texts.
''' </summary>
Public Class Dialogs
    Implements IDisposable
    Public ReadOnly Texts As New List(Of String)
    Private ReadOnly answer As DialogResult
    Private WithEvents Timer As New Timer With {.Interval = 50}

    Public Sub New(Optional ByVal answer As DialogResult = DialogResult.OK)
        Me.answer = answer
        Timer.Start()
    End Sub

    Private Sub Timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.Modal Then
                Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Texts.Add(If(text Is Nothing, f.Text, CStr(text.GetValue(f))))
                f.DialogResult = answer
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Timer.Dispose()
    End Sub
End Class
