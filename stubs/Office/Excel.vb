' Stand-in for Microsoft.Office.Interop.Excel: Excel can't be had here. It holds only the members
' that ExcelWorkbook6 and its host call, and hands the workbook itself to EPPlus.
Imports System.IO
Imports System.Runtime.InteropServices
Imports OfficeOpenXml

Namespace Microsoft.Office.Interop.Excel

    Public Class Application
        ''' <summary>
        ''' These are only stored here. Unlike in Excel, setting EnableEvents or ScreenUpdating
        ''' changes nothing.
        ''' </summary>
        Public Property EnableEvents As Boolean = True
        Public Property ScreenUpdating As Boolean = True
        Public ReadOnly Property Workbooks As New Workbooks(Me)
        Friend Package As ExcelPackage

        Public ReadOnly Property Names As IEnumerable(Of Name)
            Get
                Return Package.Workbook.Names.Select(Function(n) New Name(n)).ToList()
            End Get
        End Property

        ' A defined name of the workbook, as Excel's Application.Range("NAME") gives it.
        Public ReadOnly Property Range(ByVal Cell1 As String) As Range
            Get
                If Not Package.Workbook.Names.ContainsKey(Cell1) Then Throw New COMException("Exception from HRESULT: 0x800A03EC", &H800A03EC)
                Dim n = Package.Workbook.Names(Cell1)
                Return New Range(n.Worksheet, n.Start.Row, n.Start.Column, n.End.Row, n.End.Column, False)
            End Get
        End Property

        Public ReadOnly Property Worksheets(ByVal Index As Integer) As Worksheet
            Get
                Return New Worksheet(Package.Workbook.Worksheets(Index))
            End Get
        End Property

        Public ReadOnly Property ActiveSheet As Worksheet
            Get
                Return Worksheets(Package.Workbook.View.ActiveTab + 1)
            End Get
        End Property
    End Class

    Public Class Workbooks
        Private ReadOnly oApp As Application

        Friend Sub New(ByVal app As Application)
            oApp = app
        End Sub

        Public Function Open(ByVal Filename As String) As Workbook
            ' Each Open replaces the application's single package, so Names, Range and Worksheets
            ' read only the last workbook opened, unlike Excel, which keeps every open workbook.
            oApp.Package = New ExcelPackage(New FileInfo(Filename))
            Return New Workbook(oApp.Package)
        End Function
    End Class

    Public Class Workbook
        Private ReadOnly oPackage As ExcelPackage

        Friend Sub New(ByVal package As ExcelPackage)
            oPackage = package
        End Sub

        Public Sub SaveAs(ByVal Filename As String)
            oPackage.SaveAs(New FileInfo(Filename))
        End Sub

        Public Sub Close()
            oPackage.Dispose()
        End Sub
    End Class

    Public Class Worksheet
        Private ReadOnly oSheet As ExcelWorksheet

        Friend Sub New(ByVal sheet As ExcelWorksheet)
            oSheet = sheet
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return oSheet.Name
            End Get
        End Property

        Public Sub Activate()
            oSheet.View.TabSelected = True
            oSheet.Workbook.View.ActiveTab = oSheet.Index - 1
        End Sub

        Public Sub Protect(ByVal Password As String)
            oSheet.Protection.SetPassword(Password)
        End Sub

        ' As Excel does, a wrong password leaves the sheet protected and fails.
        Public Sub Unprotect(ByVal Password As String)
            If Not oSheet.Protection.IsProtected Then Exit Sub
            Dim protection = oSheet.WorksheetXml.DocumentElement.Item("sheetProtection", oSheet.WorksheetXml.DocumentElement.NamespaceURI)
            Dim stored = protection.GetAttribute("password")
            oSheet.Protection.SetPassword(Password)
            If stored <> "" AndAlso protection.GetAttribute("password") <> stored Then
                protection.SetAttribute("password", stored)
                Throw New COMException("The password you supplied is not correct.", &H800A03EC)
            End If
            oSheet.Protection.IsProtected = False
        End Sub
    End Class

    Public Class Name
        Private ReadOnly oName As ExcelNamedRange

        Friend Sub New(ByVal name As ExcelNamedRange)
            oName = name
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return oName.Name
            End Get
        End Property

        ' What the name refers to, as Excel gives it, e.g. "=Template1!$B$3".
        Public ReadOnly Property Value As String
            Get
                If oName.Worksheet Is Nothing Then Return "=#REF!"
                Return "=" & oName.Worksheet.Name & "!" & ExcelCellBase.GetAddress(oName.Start.Row, oName.Start.Column, oName.End.Row, oName.End.Column, True)
            End Get
        End Property
    End Class

    ' A block of cells; Rows and Cells give the same block, indexed by row or by cell.
    Public Class Range
        Private ReadOnly oSheet As ExcelWorksheet
        Private ReadOnly r1, c1, r2, c2 As Integer
        Private ReadOnly byRows As Boolean

        Friend Sub New(ByVal sheet As ExcelWorksheet, ByVal fromRow As Integer, ByVal fromCol As Integer, ByVal toRow As Integer, ByVal toCol As Integer, ByVal rows As Boolean)
            oSheet = sheet : r1 = fromRow : c1 = fromCol : r2 = toRow : c2 = toCol : byRows = rows
        End Sub

        Public ReadOnly Property Rows As Range
            Get
                Return New Range(oSheet, r1, c1, r2, c2, True)
            End Get
        End Property

        Public ReadOnly Property Cells As Range
            Get
                Return New Range(oSheet, r1, c1, r2, c2, False)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return If(byRows, r2 - r1 + 1, (r2 - r1 + 1) * (c2 - c1 + 1))
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal Index As Integer) As Range
            Get
                If byRows Then Return New Range(oSheet, r1 + Index - 1, c1, r1 + Index - 1, c2, False)
                Dim r = r1 + (Index - 1) \ (c2 - c1 + 1), c = c1 + (Index - 1) Mod (c2 - c1 + 1)
                Return New Range(oSheet, r, c, r, c, False)
            End Get
        End Property

        ' Reading gives the first cell's value, calculated when it holds a formula; writing fills
        ' the block and fails on a locked cell of a protected sheet.
        Public Property Value As Object
            Get
                Dim cell = oSheet.Cells(r1, c1)
                ' Unlike Excel, which gives a two-dimensional array for a block of more than one
                ' cell, this stub gives only the first cell's value.
                If cell.Formula <> "" Then cell.Calculate()
                Return cell.Value
            End Get
            Set(ByVal v As Object)
                Dim cells = oSheet.Cells(r1, c1, r2, c2)
                If oSheet.Protection.IsProtected AndAlso cells.Style.Locked Then Throw New COMException("The cell or chart you're trying to change is on a protected sheet.", &H800A03EC)
                cells.Value = v
            End Set
        End Property
    End Class

End Namespace
