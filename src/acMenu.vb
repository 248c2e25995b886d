' The control fills an Excel invoice workbook. It loads lookup tables from the database, then
' copies label text from a grid and invoice details from form controls into named ranges on the
' active template sheet. Each range name is a base name followed by oDefinedNameSuffix, which
' changeTemplate sets, so changeTemplate must run before any write; Load calls it once oXl is set.
' generateInvoiceFormat, updateInvoiceDetails and calculateFields each unprotect the active sheet,
' write, and protect it again with the shared password. Language, field and template changes
' redraw the labels, detail edits only enable the update button, and the Invoice button runs all
' three writers in order.
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports System.Data.OleDb

Partial Public Class acMenu
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' The Excel application hosting the workbook. It is set in acMenu_Load, and
    ''' generateInvoiceFormat returns early while it is still Nothing.
    ''' </summary>
    Private oXl As Application
    ''' <summary>
    ''' Holds the template's position plus one, set by changeTemplate. It is appended to every base
    ''' range name, so it selects which template's cells are read and written.
    ''' </summary>
    Private oDefinedNameSuffix As Object
    ''' <summary>
    ''' Shared by all instances of the control. While it is True, generateInvoiceFormat writes
    ''' nothing.
    ''' </summary>
    Friend Shared oWorkbookClosed As Boolean
    Friend WithEvents TermsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents lstLanguagePri As System.Windows.Forms.ListBox
    Friend WithEvents cmbFieldName2 As System.Windows.Forms.ComboBox
    Friend WithEvents gridLabels As System.Windows.Forms.DataGridView
    Friend WithEvents txtDueDaysAllowance As System.Windows.Forms.TextBox
    Friend WithEvents chkRefNo As System.Windows.Forms.CheckBox
    Friend WithEvents chkPO As System.Windows.Forms.CheckBox
    Friend WithEvents chkSalesRep As System.Windows.Forms.CheckBox
    Friend WithEvents cmbSalesRep As System.Windows.Forms.ComboBox
    Friend WithEvents cmdExportAsInvoice As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents chkShipCost As System.Windows.Forms.CheckBox
    Friend WithEvents txtShipCost As System.Windows.Forms.TextBox
    Friend WithEvents cmbRef As System.Windows.Forms.TextBox
    Friend WithEvents cmbPO As System.Windows.Forms.TextBox
    Friend WithEvents tlbPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlbUpdateInvoiceDetail As System.Windows.Forms.ToolStripButton

    ''' <summary>
    ''' The two arguments are column indexes into gridLabels, already mapped by
    ''' generateInvoiceFormat. When they are equal, only one language is shown.
    ''' </summary>
    Public Sub generateLabels(ByVal languagePri As Object, ByVal languageSec As Object)
        Dim oRangeText As String
        'while some other language is selected, default name_label should not come
        Dim oRangeLabel As String = "_LABEL" & oDefinedNameSuffix
        For Each oRangeName As Name In oXl.Names 'reset hidden labels/values
            ' FIELD label names are skipped because generateInvoiceFormat writes them with their
            ' amounts. Names whose value contains "#REF" no longer point at cells and are also
            ' skipped.
            If oRangeName.Name.Contains(oRangeLabel) And Not oRangeName.Name.Contains("FIELD") And Not oRangeName.Value.Contains("#REF") Then
                ' Drops the last character to get the base name used as the lookup key. For
                ' example, "TAX_LABEL1" becomes "TAX_LABEL".
                oRangeText = Mid(oRangeName.Name, 1, oRangeName.Name.Length - 1)
                ' The position found in TermsBindingSource is used directly as a gridLabels row,
                ' so both must list terms in the same order. A result of -1 means no term exists
                ' and the name is left as it is.
                Dim i As Integer = TermsBindingSource.Find("Defined_Names", oRangeText)
                If i >= 0 Then
                    With oXl.Range(oRangeText & oDefinedNameSuffix) 'Defined name for text
                        ' A range of two or more cells takes the primary text in its first row and
                        ' the secondary text in its second row. A single cell takes both texts
                        ' joined by " / ".
                        If .Cells.Count > 1 Then
                            'blank the text in case label has a line break!
                            .Rows(1).Cells(1).Value = ""

                            'repeated for value
                            .Rows(2).Cells(1).Value = ""

                            If languagePri = languageSec Then
                                .Rows(1).Cells(1).Value = gridLabels.Rows(i).Cells(languagePri).Value
                            Else
                                .Rows(1).Cells(1).Value = gridLabels.Rows(i).Cells(languagePri).Value
                                .Rows(2).Cells(1).Value = gridLabels.Rows(i).Cells(languageSec).Value
                            End If
                        Else
                            If languagePri = languageSec Then
                                .Value = gridLabels.Rows(i).Cells(languagePri).Value
                            Else
                                .Value = gridLabels.Rows(i).Cells(languagePri).Value & " / " & gridLabels.Rows(i).Cells(languageSec).Value
                            End If
                        End If
                    End With
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Each ticked detail box copies its control's text into the matching named cell on the active
    ''' template. Unticked details keep their old cell contents.
    ''' </summary>
    Public Sub updateInvoiceDetails()
        Dim oRange As Range
        oXl.ActiveSheet.Unprotect(GlobalVariables.oRandomPass)
        ' Any exception ends the remaining writes without a message, but the sheet is still
        ' protected again below.
        Try
            If chkPO.Checked Then
                oRange = oXl.Range("PO_NO_TEXT" & oDefinedNameSuffix)
                oRange.Value = cmbPO.Text
            End If
            If chkInvoiceDueDate.Checked Then
                oRange = oXl.Range("DUE_DATE_TEXT" & oDefinedNameSuffix)
                ' The due date is the picker date plus the allowance in days, e.g. 1 March plus
                ' "30" gives 31 March.
                ' An allowance that is not a number is not written, and the alert tells the user.
                If IsNumeric(txtDueDaysAllowance.Text) Then
                    oRange.Value = dateInvoice.Value.AddDays(CDbl(txtDueDaysAllowance.Text))
                Else
                    message.ErrorFlag = False
                    message.Show(New frmAlrtLbl().lblAlrtTxtDueDays.Text, MessageBoxButtons.OK)
                End If
            End If
            If chkRefNo.Checked Then
                oRange = oXl.Range("REF_NO_TEXT" & oDefinedNameSuffix)
                oRange.Value = cmbRef.Text
            End If
            If chkSalesRep.Checked Then
                oRange = oXl.Range("SALES_REP_TEXT" & oDefinedNameSuffix)
                oRange.Value = cmbSalesRep.Text
            End If

            If chkShipCost.Checked Then
                oRange = oXl.Range("SHIPPING_TEXT" & oDefinedNameSuffix)
                oRange.Value = txtShipCost.Text
            End If

        Catch ex As Exception

        End Try
        ' Disabling the button after writing means it stays lit only while edits made through
        ' invoiceDetail_Changed are not yet written.
        oXl.ActiveSheet.Protect(GlobalVariables.oRandomPass)
        tlbUpdateInvoiceDetail.Enabled = False
    End Sub

    Public Sub generateInvoiceFormat(ByVal calculateField As Boolean, ByVal senderObj As Object)
        ' Returns early on events that fire before acMenu_Load has set oXl.
        If oXl Is Nothing Then
            Exit Sub
        End If

        If oWorkbookClosed Then Exit Sub

        Dim i As Integer
        Dim j As Integer
        Dim oRangeDetail As Range 'label 

        Try
            oXl.ActiveSheet.Unprotect(GlobalVariables.oRandomPass)
            i = lstLanguagePri.SelectedIndex
            j = lstLanguageSec.SelectedIndex

            ' Maps a list position to a gridLabels column: 0 or none (-1) gives 1, 1 gives 2, 2
            ' gives 3, 3 gives 6. Larger positions pass through unchanged.
            If j <= 0 Then
                j = 1
            ElseIf j = 1 Then
                j = 2
            ElseIf j = 2 Then
                j = 3
            ElseIf j = 3 Then
                j = 6
            End If

            If i <= 0 Then
                i = 1
            ElseIf i = 1 Then
                i = 2
            ElseIf i = 2 Then
                i = 3
            ElseIf i = 3 Then
                i = 6
            End If


            With oXl
                ' Events and screen updating stay off for the whole batch of writes; the Finally
                ' block turns them back on even after an error.
                .EnableEvents = False
                .ScreenUpdating = False

                generateLabels(i, j)
                If chkField1.Checked Then
                    ' SelectedValue is one-based, so a value of 3 reads gridLabels row 2. The
                    ' label reads "primary / secondary [value unit]". For example, with one
                    ' language, a label "A", value 10 and unit "%" gives "A [10 %]".
                    Dim lngRow = cmbFieldName1.SelectedValue - 1
                    oRangeDetail = .Range("FIELD_ONE_LABEL" & oDefinedNameSuffix)
                    If i = j Then
                        oRangeDetail.Value = gridLabels.Rows(lngRow).Cells(i).Value & " [" & txtField1.Text & " " & cmbFieldFix1.Text & "]"
                    Else
                        oRangeDetail.Value = gridLabels.Rows(lngRow).Cells(i).Value & " / " & gridLabels.Rows(lngRow).Cells(j).Value & " [" & txtField1.Text & " " & cmbFieldFix1.Text & "]"
                    End If
                End If
                If chkField2.Checked Then
                    Dim lngRow = cmbFieldName2.SelectedValue - 1
                    oRangeDetail = .Range("FIELD_TWO_LABEL" & oDefinedNameSuffix)
                    If i = j Then
                        oRangeDetail.Value = gridLabels.Rows(lngRow).Cells(i).Value & " [" & txtField2.Text & " " & cmbFieldFix2.Text & "]"
                    Else
                        oRangeDetail.Value = gridLabels.Rows(lngRow).Cells(i).Value & " / " & gridLabels.Rows(lngRow).Cells(j).Value & " [" & txtField2.Text & " " & cmbFieldFix2.Text & "]"
                    End If
                End If
                If chkField3.Checked Then
                    Dim lngRow = cmbFieldName3.SelectedValue - 1
                    oRangeDetail = .Range("FIELD_THREE_LABEL" & oDefinedNameSuffix)
                    If i = j Then
                        oRangeDetail.Value = gridLabels.Rows(lngRow).Cells(i).Value & " [" & txtField3.Text & " " & cmbFieldFix3.Text & "]"
                    Else
                        oRangeDetail.Value = gridLabels.Rows(lngRow).Cells(i).Value & " / " & gridLabels.Rows(lngRow).Cells(j).Value & " [" & txtField3.Text & " " & cmbFieldFix3.Text & "]"

                    End If
                End If
                If chkField4.Checked Then
                    Dim lngRow = cmbFieldName4.SelectedValue - 1
                    oRangeDetail = .Range("FIELD_FOUR_LABEL" & oDefinedNameSuffix)
                    If i = j Then
                        oRangeDetail.Value = gridLabels.Rows(lngRow).Cells(i).Value & " [" & txtField4.Text & " " & cmbFieldFix4.Text & "]"
                    Else
                        oRangeDetail.Value = gridLabels.Rows(lngRow).Cells(i).Value & " / " & gridLabels.Rows(lngRow).Cells(j).Value & " [" & txtField4.Text & " " & cmbFieldFix4.Text & "]"
                    End If
                End If

                oRangeDetail = .Range("NOTES_TEXT" & oDefinedNameSuffix)

            End With

        Catch ex As Exception
            ' Any failure while writing labels shows the alert with the exception text. Events,
            ' screen updating and protection are still restored in Finally.
            Dim newfrmAlert As New frmAlrtLbl
            message.ErrorFlag = True
            message.ErrorMessage = newfrmAlert.lblAlrtTxtInvoiceFormt.Text & vbCrLf & vbCrLf & ex.ToString
            message.Show(newfrmAlert.lblAlertText.Text, MessageBoxButtons.OK)
            newfrmAlert = Nothing
        Finally
            oXl.EnableEvents = True
            oXl.ScreenUpdating = True
            oXl.ActiveSheet.Protect(GlobalVariables.oRandomPass)
        End Try

    End Sub

    Private Sub lstLanguageSec_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstLanguageSec.SelectedIndexChanged
        generateInvoiceFormat(False, sender)
    End Sub
    Private Sub lstLanguagePri_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstLanguagePri.SelectedIndexChanged
        generateInvoiceFormat(False, sender)
    End Sub
    ''' <summary>
    ''' Builds the finished invoice in order: write the details, then the labels, then the amounts
    ''' and grand total, and only then allow printing and export.
    ''' </summary>
    Private Sub tlbInvoice_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tlbInvoice.Click
        ' An empty shipping cost is set to 0 before the amounts are calculated. The change also
        ' raises TextChanged, which enables the update button before its click is performed.
        If txtShipCost.Text = "" Then
            txtShipCost.Text = 0
        End If

        tlbUpdateInvoiceDetail.PerformClick()
        generateInvoiceFormat(True, sender)
        calculateFields(sender)
        tlbPrint.Enabled = True
        cmdExportAsInvoice.Enabled = True
    End Sub
    Private Sub cmbTemplate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTemplate.SelectionChangeCommitted
        changeTemplate()
    End Sub

    ''' <summary>
    ''' The adapters fill the lookup tables the lists and grid bind to. SelectionChangeCommitted is
    ''' raised only by the user, so setting SelectedIndex does not call changeTemplate, and the call
    ''' is made explicitly.
    ''' </summary>
    Private Sub acMenu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        oXl = Globals.ThisWorkbook.Application
        TermsTableAdapter.Fill(Excel_Billing_Software_DB1DataSet.Terms)
        FieldsTableAdapter.Fill(Excel_Billing_Software_DB1DataSet.Fields)
        SalesPersonalsTableAdapter.Fill(Excel_Billing_Software_DB1DataSet.SalesPersonals)
        cmbCompany.DataSource = CompanyBindingSource
        cmbClients.DataSource = ClientsBindingSource
        CompanyTableAdapter.Fill(Excel_Billing_Software_DB1DataSet.Company)
        cmbTemplate.SelectedIndex = 0
        changeTemplate()
    End Sub

    ' The chosen template's sheet becomes the active sheet and its labels are written.
    Public Sub changeTemplate()
        ' The same number serves as the worksheet index and the name suffix. For example, template
        ' position 1 activates sheet 2 and writes ranges such as "GRAND_TOTAL_TEXT2".
        oDefinedNameSuffix = cmbTemplate.SelectedIndex + 1
        oXl.Worksheets(oDefinedNameSuffix).Activate()
        generateInvoiceFormat(False, cmbTemplate)
    End Sub

    ' Writes each ticked field's amount beside its label, and the grand total: the sub-total, the
    ' signed field amounts and the shipping cost.
    Public Sub calculateFields(ByVal senderObj As Object)
        Dim oRange As Range
        Dim fieldChecks() As CheckBox = {chkField1, chkField2, chkField3, chkField4}
        Dim fieldValues() As TextBox = {txtField1, txtField2, txtField3, txtField4}
        Dim fieldFixes() As ComboBox = {cmbFieldFix1, cmbFieldFix2, cmbFieldFix3, cmbFieldFix4}
        Dim fieldSigns() As ComboBox = {cmbFieldPlus1, cmbFieldPlus2, cmbFieldPlus3, cmbFieldPlus4}
        Dim fieldNames() As String = {"ONE", "TWO", "THREE", "FOUR"}
        oXl.ActiveSheet.Unprotect(GlobalVariables.oRandomPass)
        Try
            ' Val returns 0 for a blank or non-numeric value, so the total still adds up. For
            ' example, a sub-total of 200 and shipping of 10, with field one at 5 "%" "-" and
            ' field two at 15 "+", gives -10 and 15, so the grand total is 215.
            Dim subTotal As Double = Val(oXl.Range("SUB_TOTAL_TEXT" & oDefinedNameSuffix).Value)
            Dim grandTotal As Double = subTotal + Val(txtShipCost.Text)
            For n As Integer = 0 To 3
                If fieldChecks(n).Checked Then
                    ' A "%" field is that percentage of the sub-total, and "-" deducts it.
                    Dim amount As Double = Val(fieldValues(n).Text)
                    ' A percentage is always taken of the sub-total, not of the running total.
                    If fieldFixes(n).Text = "%" Then amount = subTotal * amount / 100
                    If fieldSigns(n).Text = "-" Then amount = -amount
                    oRange = oXl.Range("FIELD_" & fieldNames(n) & "_VALUE" & oDefinedNameSuffix)
                    oRange.Value = amount
                    grandTotal += amount
                End If
            Next
            oRange = oXl.Range("GRAND_TOTAL_TEXT" & oDefinedNameSuffix)
            oRange.Value = grandTotal
        Catch ex As Exception

        End Try
        oXl.ActiveSheet.Protect(GlobalVariables.oRandomPass)
    End Sub

    Private Sub tlbUpdateInvoiceDetail_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tlbUpdateInvoiceDetail.Click
        updateInvoiceDetails()
    End Sub

    ''' <summary>
    ''' Detail edits do not write to the sheet at once; they only enable the update button. The
    ''' due-date box reacts to Click rather than CheckedChanged.
    ''' </summary>
    Private Sub invoiceDetail_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles cmbPO.TextChanged, cmbRef.TextChanged, txtDueDaysAllowance.TextChanged, cmbSalesRep.TextChanged, txtShipCost.TextChanged, dateInvoice.ValueChanged, chkPO.CheckedChanged, chkRefNo.CheckedChanged, chkSalesRep.CheckedChanged, chkShipCost.CheckedChanged, chkInvoiceDueDate.Click
        tlbUpdateInvoiceDetail.Enabled = True
    End Sub

    ''' <summary>
    ''' Any change to a field's tick box, name, unit or sign redraws the labels only. Field amounts
    ''' are written by calculateFields when the Invoice button runs.
    ''' </summary>
    Private Sub field_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles chkField1.Click, chkField2.Click, chkField3.Click, chkField4.Click,
            cmbFieldName1.SelectionChangeCommitted, cmbFieldName2.SelectionChangeCommitted, cmbFieldName3.SelectionChangeCommitted, cmbFieldName4.SelectionChangeCommitted,
            cmbFieldFix1.SelectionChangeCommitted, cmbFieldFix2.SelectionChangeCommitted, cmbFieldFix3.SelectionChangeCommitted, cmbFieldFix4.SelectionChangeCommitted,
            cmbFieldPlus1.SelectionChangeCommitted, cmbFieldPlus2.SelectionChangeCommitted, cmbFieldPlus3.SelectionChangeCommitted, cmbFieldPlus4.SelectionChangeCommitted
        generateInvoiceFormat(False, sender)
    End Sub

    ''' <summary>
    ''' Writes the selected company's display text into the active template's company name cell. The
    ''' sheet is unprotected only for that single write.
    ''' </summary>
    Private Sub cmbCompany_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cmbCompany.SelectionChangeCommitted
        oXl.ActiveSheet.Unprotect(GlobalVariables.oRandomPass)
        oXl.Range("COMPANY_NAME_TEXT" & oDefinedNameSuffix).Value = cmbCompany.GetItemText(cmbCompany.SelectedItem)
        oXl.ActiveSheet.Protect(GlobalVariables.oRandomPass)
    End Sub

    ''' <summary>
    ''' These toolbar buttons reload their table from the database so that the bound lists show
    ''' current rows.
    ''' </summary>
    Private Sub tlbCompany_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tlbCompany.Click
        CompanyTableAdapter.Fill(Excel_Billing_Software_DB1DataSet.Company)
    End Sub

    Private Sub tlbClients_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tlbClients.Click
        ClientsTableAdapter.Fill(Excel_Billing_Software_DB1DataSet.Clients)
    End Sub

    Private Sub tlbProducts_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tlbProducts.Click
        ProductsTableAdapter.Fill(Excel_Billing_Software_DB1DataSet.Products)
    End Sub

    Private Sub tlbFields_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tlbFields.Click
        FieldsTableAdapter.Fill(Excel_Billing_Software_DB1DataSet.Fields)
    End Sub

End Class
