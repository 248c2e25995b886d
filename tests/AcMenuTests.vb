Imports System.IO
Imports System.Runtime.InteropServices
Imports OfficeOpenXml

' Tests of the pane, each through the workbook as the host opens it, reading the sheet back.
Public Class AcMenuTests

    ''' <summary>
    ''' The expected counts depend on the rows in the billing database. ListButtonsReloadTheirTables
    ''' removes the rows it adds so that these counts hold.
    ''' </summary>
    <Fact>
    Public Sub StartFillsTheListsAndWritesTemplateOne()
        Using pane As New Pane
            With pane.Menu
                Assert.Equal(18, .gridLabels.Rows.Count)
                Assert.Equal(4, .cmbFieldName1.Items.Count)
                Assert.Equal(4, .cmbFieldName4.Items.Count)
                Assert.Equal(3, .cmbSalesRep.Items.Count)
                Assert.Equal(3, .cmbCompany.Items.Count)
            End With
            Assert.Equal("Template1", pane.Xl.ActiveSheet.Name)
            Assert.Equal("Invoice", pane.Cell("INVOICE_LABEL1"))
            Assert.Equal("Date", pane.Cell("DATE_LABEL1"))
            ' An empty cell reads back as Nothing. Only Template1 is written at start, so
            ' Template2's labels stay empty.
            Assert.Null(pane.Cell("INVOICE_LABEL2"))
        End Using
    End Sub

    <Fact>
    Public Sub PrimaryLanguageRewritesTheLabels()
        Using pane As New Pane
            ' Only the primary language is set, so row 1 of a two-row label takes its word and row
            ' 2 keeps the English one.
            pane.Menu.lstLanguagePri.SelectedIndex = 2
            Assert.Equal("देयक", pane.Cell("INVOICE_LABEL1"))
            Assert.Equal("Invoice", pane.Cell("INVOICE_LABEL1", 2))
            ' The same language twice leaves row 2 blank and a one-cell label without a slash.
            pane.Menu.lstLanguageSec.SelectedIndex = 1
            ' The secondary language is set before the primary one, so both languages are already
            ' equal when the primary change rewrites the labels.
            pane.Menu.lstLanguagePri.SelectedIndex = 1
            Assert.Equal("बीजक", pane.Cell("INVOICE_LABEL1"))
            Assert.Equal("", pane.Cell("INVOICE_LABEL1", 2))
            ' DATE_LABEL1 is a one-cell label: as the next test shows, two different languages
            ' share its cell as "primary / secondary".
            Assert.Equal("दिनांक", pane.Cell("DATE_LABEL1"))
        End Using
    End Sub

    <Fact>
    Public Sub SecondaryLanguageGoesToRowTwoOrAfterASlash()
        Using pane As New Pane
            pane.Menu.lstLanguagePri.SelectedIndex = 1
            ' Row 2 of a two-row label takes the secondary word. A one-cell label joins the two
            ' words with " / ".
            pane.Menu.lstLanguageSec.SelectedIndex = 3
            Assert.Equal("बीजक", pane.Cell("INVOICE_LABEL1"))
            Assert.Equal("ભરતિયું", pane.Cell("INVOICE_LABEL1", 2))
            Assert.Equal("दिनांक / તારીખ", pane.Cell("DATE_LABEL1"))
        End Using
    End Sub

    <Fact>
    Public Sub CustomFieldLabelShowsNameValueAndUnit()
        Using pane As New Pane
            With pane.Menu
                ' OnClick of a CheckBox toggles Checked when AutoCheck is on, so raising Click
                ' acts like a user's click rather than setting Checked directly.
                Pane.Raise(.chkField2, "Click")
                .txtField2.Text = "10"
                .cmbFieldName2.SelectedIndex = 0
                Pane.Raise(.cmbFieldName2, "SelectionChangeCommitted")
                ' With no unit chosen yet, the label reads name, then the value and a blank unit
                ' in brackets: "VAT [10 ]". Choosing unit 0 gives "VAT [10 %]".
                Assert.Equal("VAT [10 ]", pane.Cell("FIELD_TWO_LABEL1"))
                .cmbFieldFix2.SelectedIndex = 0
                Pane.Raise(.cmbFieldFix2, "SelectionChangeCommitted")
                Assert.Equal("VAT [10 %]", pane.Cell("FIELD_TWO_LABEL1"))
                .lstLanguagePri.SelectedIndex = 2
                .cmbFieldName2.SelectedIndex = 1
                Pane.Raise(.cmbFieldName2, "SelectionChangeCommitted")
                ' Field names follow the languages as labels do: primary word, " / ", secondary
                ' word, then the bracketed value and unit.
                Assert.Equal("सूट / Discount [10 %]", pane.Cell("FIELD_TWO_LABEL1"))
            End With
        End Using
    End Sub

    <Fact>
    Public Sub InvoiceDetailsAreWrittenOnceUntilAnInputChanges()
        Using pane As New Pane
            With pane.Menu
                .dateInvoice.Value = New DateTime(2026, 3, 1)
                .txtDueDaysAllowance.Text = "30"
                .cmbPO.Text = "PO-7"
                .cmbRef.Text = "R-1"
                .cmbSalesRep.SelectedIndex = 1
                .txtShipCost.Text = "12"
                .tlbUpdateInvoiceDetail.PerformClick()
                ' The due date is the invoice date plus the allowance: 30 days after the 1st of
                ' the month falls on the 31st. Shipping is written as the typed text, not as a
                ' number.
                Assert.Equal(New DateTime(2026, 3, 31), pane.Cell("DUE_DATE_TEXT1"))
                Assert.Equal("PO-7", pane.Cell("PO_NO_TEXT1"))
                Assert.Equal("R-1", pane.Cell("REF_NO_TEXT1"))
                Assert.Equal("Anita Desai", pane.Cell("SALES_REP_TEXT1"))
                Assert.Equal("12", pane.Cell("SHIPPING_TEXT1"))
                ' After a write the button is disabled. A change of any input, such as the due
                ' date check box clicked next, enables it again.
                Assert.False(.tlbUpdateInvoiceDetail.Enabled)
                Pane.Raise(.chkInvoiceDueDate, "Click")
                Assert.True(.tlbUpdateInvoiceDetail.Enabled)
                .cmbPO.Text = "PO-8"
                .tlbUpdateInvoiceDetail.PerformClick()
                Assert.Equal("PO-8", pane.Cell("PO_NO_TEXT1"))
                ' An allowance that is not a number is not written; the alert says so, the rest is written.
                .chkInvoiceDueDate.Checked = True
                .txtDueDaysAllowance.Text = ""
                .cmbRef.Text = "R-2"
                .tlbUpdateInvoiceDetail.PerformClick()
                Assert.Equal("R-2", pane.Cell("REF_NO_TEXT1"))
                ' The due date keeps the value from the earlier write, because an empty allowance
                ' is not written.
                Assert.Equal(New DateTime(2026, 3, 31), pane.Cell("DUE_DATE_TEXT1"))
                ' Single requires exactly one open alert. Pane.Dispose closes alerts, so none
                ' carries over from another test.
                Assert.StartsWith("The due date was not written", Application.OpenForms.OfType(Of message)().Single().lblText.Text)
            End With
        End Using
    End Sub

    <Fact>
    Public Sub CalculatedFieldsAndGrandTotal()
        Using pane As New Pane
            With pane.Menu
                .chkField2.Checked = True
                .txtField2.Text = "10"
                .cmbFieldFix2.SelectedIndex = 0
                .cmbFieldPlus2.SelectedIndex = 0
                .chkField1.Checked = True
                .txtField1.Text = "15"
                .cmbFieldFix1.SelectedIndex = 1
                .cmbFieldPlus1.SelectedIndex = 1
                .txtShipCost.Text = "5"
                ' Called directly, so the check boxes are set through Checked without raising
                ' their events.
                .calculateFields(Nothing)
            End With
            ' Worked through: field 2 adds 10 % of 200, giving 20. Field 1, with unit 1 and sign
            ' 1, subtracts a flat 15. Shipping adds 5, so the total is 200 + 20 − 15 + 5 = 210.
            ' Field 3 is unchecked, so its cell stays empty.
            Assert.Equal(200.0, pane.Cell("SUB_TOTAL_TEXT1"))
            Assert.Equal(20.0, pane.Cell("FIELD_TWO_VALUE1"))
            Assert.Equal(-15.0, pane.Cell("FIELD_ONE_VALUE1"))
            Assert.Null(pane.Cell("FIELD_THREE_VALUE1"))
            Assert.Equal(210.0, pane.Cell("GRAND_TOTAL_TEXT1"))
        End Using
    End Sub

    <Fact>
    Public Sub GenerateInvoiceWritesZeroShippingAndEnablesPrint()
        Using pane As New Pane
            pane.Menu.txtShipCost.Text = ""
            pane.Menu.tlbInvoice.PerformClick()
            ' A blank shipping cost is written as the text "0". With no fields checked, the grand
            ' total equals the sub total.
            Assert.Equal("0", pane.Cell("SHIPPING_TEXT1"))
            Assert.Equal(200.0, pane.Cell("GRAND_TOTAL_TEXT1"))
            Assert.Equal("Invoice", pane.Cell("INVOICE_LABEL1"))
            Assert.True(pane.Menu.tlbPrint.Enabled)
            Assert.True(pane.Menu.cmdExportAsInvoice.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub TemplateChangeWritesTheChosenSheetOnly()
        Using pane As New Pane
            pane.Menu.cmbTemplate.SelectedIndex = 1
            Pane.Raise(pane.Menu.cmbTemplate, "SelectionChangeCommitted")
            pane.Menu.lstLanguagePri.SelectedIndex = 1
            ' After the template change, the language change rewrites only Template2. Template1
            ' keeps its English label.
            Assert.Equal("Template2", pane.Xl.ActiveSheet.Name)
            Assert.Equal("बीजक", pane.Cell("INVOICE_LABEL2"))
            Assert.Equal("Invoice", pane.Cell("INVOICE_LABEL1"))
        End Using
    End Sub

    <Fact>
    Public Sub CompanyIsWrittenOnTheInvoice()
        Using pane As New Pane
            pane.Menu.cmbCompany.SelectedIndex = 2
            Pane.Raise(pane.Menu.cmbCompany, "SelectionChangeCommitted")
            Assert.Equal("Shree Traders", pane.Cell("COMPANY_NAME_TEXT1"))
        End Using
    End Sub

    <Fact>
    Public Sub ListButtonsReloadTheirTables()
        Using pane As New Pane
            ' The rows are added before the buttons reload, and the Finally block removes them
            ' even when an assertion fails. Other tests count on 3 companies and 4 field names.
            Pane.Sql("INSERT INTO ""Company"" (""ID"") VALUES (@p0)", "Zeta Mills")
            Pane.Sql("INSERT INTO ""Fields"" (""ID"", ""Type"", ""Terms_ID"") VALUES (@p0, @p1, @p2)", 5, "Freight", 12)
            Try
                With pane.Menu
                    .tlbCompany.PerformClick()
                    .tlbClients.PerformClick()
                    .tlbProducts.PerformClick()
                    .tlbFields.PerformClick()
                    ' Fill orders rows by ID, and a company's ID is its name, so "Zeta Mills"
                    ' sorts after the three existing names to index 3.
                    Assert.Equal("Zeta Mills", .cmbCompany.GetItemText(.cmbCompany.Items(3)))
                    Assert.Equal(3, .cmbClients.Items.Count)
                    Assert.Equal(3, .gridProducts.Rows.Count)
                    ' The inserted field row raises the field names from 4 to 5. Clients and
                    ' products are only reloaded, so their counts stay the same.
                    Assert.Equal(5, .cmbFieldName3.Items.Count)
                End With
            Finally
                Pane.Sql("DELETE FROM ""Company"" WHERE ""ID"" = @p0", "Zeta Mills")
                Pane.Sql("DELETE FROM ""Fields"" WHERE ""ID"" = @p0", 5)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub FailedWriteShowsTheAlertAndProtectsTheSheet()
        ' With the name removed, Range throws a COMException for it, as the stub does for any
        ' undefined name. The alert then shows that exception in its details.
        Using pane As New Pane(Sub(package) package.Workbook.Names.Remove("FIELD_ONE_LABEL1"))
            pane.Menu.cmbFieldName1.SelectedIndex = 0
            Pane.Raise(pane.Menu.chkField1, "Click")
            Dim alert = Application.OpenForms.OfType(Of message)().Single()
            Assert.Equal("Alert", alert.lblText.Text)
            Assert.StartsWith("The invoice format could not be written.", alert.txtDetails.Text)
            Assert.Contains("COMException", alert.txtDetails.Text)
            ' Writing into the sheet fails afterwards, which shows that the sheet is protected
            ' again after the failed write.
            Assert.Throws(Of COMException)(Sub() pane.Xl.Range("NOTES_TEXT1").Value = "x")
        End Using
    End Sub

    <Fact>
    Public Sub ClosedWorkbookIsNotWrittenAndIsSavedProtected()
        Using pane As New Pane
            pane.Close()
            Assert.True(acMenu.oWorkbookClosed)
            ' Called after the window closed, when the workbook has already been saved and its
            ' package disposed. The saved file must still hold what was there at closing,
            ' protected, with 3 × 31 = 93 defined names.
            pane.Menu.generateInvoiceFormat(False, Nothing)
            Using saved As New ExcelPackage(New FileInfo(pane.Saved))
                Dim sheet = saved.Workbook.Worksheets("Template1")
                Assert.Equal("Invoice", sheet.Cells("A1").Value)
                Assert.True(sheet.Protection.IsProtected)
                Assert.Equal(3 * 31, saved.Workbook.Names.Count)
            End Using
        End Using
    End Sub

End Class
