' Holds the texts of the alerts as labels.
Public Class frmAlrtLbl
    Inherits System.Windows.Forms.Form

    Friend lblAlertText As New Label With {.Text = "Alert", .AutoSize = True}
    Friend lblAlrtTxtInvoiceFormt As New Label With {.Text = "The invoice format could not be written.", .AutoSize = True, .Top = 24}

    Public Sub New()
        Controls.AddRange({lblAlertText, lblAlrtTxtInvoiceFormt})
    End Sub
End Class
