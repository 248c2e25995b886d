' Stand-in for Excel, which can't be had here: it opens a copy of the workbook document, makes its
' ThisWorkbook and raises its events as Excel would, and shows the actions pane in a window.
' Closing the window closes the workbook and saves it where the copy was made.
Imports System.IO
Imports System.Windows.Forms
Imports Excel = Microsoft.Office.Interop.Excel

Public Module Host
    Public Function Open(ByVal document As String, ByVal copy As String) As ExcelWorkbook6.ThisWorkbook
        File.Copy(document, copy, True)
        Dim xl As New Excel.Application
        Dim book = xl.Workbooks.Open(copy)
        Dim workbook As New ExcelWorkbook6.ThisWorkbook With {.Application = xl}
        Dim window As New Form With {.Text = "ExcelWorkbook6 - " & Path.GetFileName(copy), .ClientSize = New Drawing.Size(340, 830)}
        workbook.ActionsPane.Dock = DockStyle.Fill
        window.Controls.Add(workbook.ActionsPane)
        workbook.OnStartup()
        AddHandler window.FormClosing,
            Sub(sender, e)
                e.Cancel = workbook.OnBeforeClose()
                If e.Cancel Then Return
                workbook.OnShutdown()
                book.SaveAs(copy)
                book.Close()
            End Sub
        Return workbook
    End Function

    <STAThread>
    Public Sub Main(ByVal args() As String)
        Application.Run(Open(args(0), args(1)).ActionsPane.FindForm())
    End Sub
End Module
