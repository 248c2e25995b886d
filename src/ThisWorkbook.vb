' The workbook class that Excel calls when it opens the document.
Public Class ThisWorkbook
    Inherits Microsoft.Office.Tools.Excel.WorkbookBase

    Private Sub ThisWorkbook_Startup(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Startup
        Globals.ThisWorkbook = Me
        Me.ActionsPane.Controls.Add(New acMenu)
    End Sub

    Private Sub ThisWorkbook_BeforeClose(ByRef Cancel As Boolean) Handles Me.BeforeClose
        acMenu.oWorkbookClosed = True
    End Sub
End Class

Friend NotInheritable Class Globals
    Friend Shared ThisWorkbook As ThisWorkbook
End Class
