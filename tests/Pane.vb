Imports System.IO
Imports System.Reflection
Imports Npgsql
Imports OfficeOpenXml
Imports Excel = Microsoft.Office.Interop.Excel

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The workbook opened by the host, as a user starts it, with its pane shown.
Friend Class Pane
    Implements IDisposable

    Public Shared ReadOnly Document As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ExcelWorkbook6.xlsx")
    Public ReadOnly Saved As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".xlsx")
    Public ReadOnly Workbook As ThisWorkbook
    Public ReadOnly Menu As acMenu
    Public ReadOnly Xl As Excel.Application

    ' changeDocument edits a copy of the document before the host opens it.
    Public Sub New(Optional ByVal changeDocument As Action(Of ExcelPackage) = Nothing)
        Dim source = Document
        If changeDocument IsNot Nothing Then
            source = Saved & ".src.xlsx"
            Using package As New ExcelPackage(New FileInfo(Document))
                changeDocument(package)
                package.SaveAs(New FileInfo(source))
            End Using
        End If
        Workbook = Host.Open(source, Saved)
        Workbook.ActionsPane.FindForm().Show()
        Application.DoEvents()
        Menu = CType(Workbook.ActionsPane.Controls(0), acMenu)
        Xl = Workbook.Application
    End Sub

    Public Function Cell(ByVal name As String, Optional ByVal row As Integer = 1) As Object
        Return Xl.Range(name).Rows(row).Cells(1).Value
    End Function

    ' Raises a control's event as a user's action does, e.g. Raise(cmbCompany, "SelectionChangeCommitted").
    Public Shared Sub Raise(ByVal control As Object, ByVal eventName As String)
        control.GetType().GetMethod("On" & eventName, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ' Runs a command on the billing database, its values given as parameters @p0, @p1, ...
    Public Shared Sub Sql(ByVal command As String, ParamArray values() As Object)
        Using connection As New NpgsqlConnection(ExcelWorkbook6.My.MySettings.Default.Excel_Billing_Software_DB1ConnectionString)
            connection.Open()
            Dim sqlCommand As New NpgsqlCommand(command, connection)
            For i = 0 To values.Length - 1
                sqlCommand.Parameters.AddWithValue("p" & i, values(i))
            Next
            sqlCommand.ExecuteNonQuery()
        End Using
    End Sub

    Public Sub Close()
        Workbook.ActionsPane.FindForm().Close()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Workbook.ActionsPane.FindForm() IsNot Nothing Then Close()
        acMenu.oWorkbookClosed = False
        For Each form In Application.OpenForms.OfType(Of message)().ToList()
            form.Close()
        Next
    End Sub
End Class
