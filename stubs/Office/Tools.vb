' Stand-in for Excel's document runtime (Microsoft.Office.Tools.Excel), which can't be had here:
' only the workbook base class members that ExcelWorkbook6 and its host use.
Namespace Microsoft.Office.Tools.Excel

    Public Class WorkbookBase
        Public Property Application As Global.Microsoft.Office.Interop.Excel.Application
        Public ReadOnly Property ActionsPane As New ActionsPane

        Public Event Startup As EventHandler
        Public Event BeforeClose(ByRef Cancel As Boolean)
        Public Event Shutdown As EventHandler

        ' The host raises the events, as Excel does when it opens and closes the document.
        Public Sub OnStartup()
            RaiseEvent Startup(Me, EventArgs.Empty)
        End Sub

        Public Function OnBeforeClose() As Boolean
            Dim cancel As Boolean
            RaiseEvent BeforeClose(cancel)
            Return cancel
        End Function

        Public Sub OnShutdown()
            RaiseEvent Shutdown(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class ActionsPane
        Inherits System.Windows.Forms.UserControl
    End Class

End Namespace
