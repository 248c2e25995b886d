' Holds the texts of the alerts as labels.
Public Class frmAlrtLbl
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each label's Text serves as an alert wording. The 24-pixel Top steps only keep the labels
    ''' from overlapping on the form.
    ''' </summary>
    Friend lblAlertText As New Label With {.Text = "Alert", .AutoSize = True}
    Friend lblAlrtTxtInvoiceFormt As New Label With {.Text = "The invoice format could not be written.", .AutoSize = True, .Top = 24}
    Friend lblAlrtTxtDueDays As New Label With {.Text = "The due date was not written: enter the days as a number.", .AutoSize = True, .Top = 48}

    Public Sub New()
        Controls.AddRange({lblAlertText, lblAlrtTxtInvoiceFormt, lblAlrtTxtDueDays})
    End Sub
End Class
