Imports System.Text.RegularExpressions

' The alert box: a text with its buttons, and the error details when ErrorFlag is set.
Public Class message
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set both before calling Show, which copies ErrorMessage into the details box and shows that
    ''' box only when ErrorFlag is True.
    ''' </summary>
    Public ErrorFlag As Boolean
    Public ErrorMessage As String
    Friend lblText As New Label With {.Dock = DockStyle.Top, .Height = 32, .TextAlign = ContentAlignment.MiddleLeft}
    Friend txtDetails As New TextBox With {.Dock = DockStyle.Fill, .Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both}
    Friend pnlButtons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 34, .FlowDirection = FlowDirection.RightToLeft}

    Public Sub New()
        ' txtDetails goes first because docking is laid out from the last control back. The label
        ' and the button panel claim their edges before the details box fills what is left.
        Controls.AddRange({txtDetails, pnlButtons, lblText})
        Size = New Size(520, 320)
    End Sub

    Public Overloads Sub Show(ByVal text As String, ByVal buttons As MessageBoxButtons)
        Me.Text = text
        lblText.Text = text
        txtDetails.Text = ErrorMessage
        txtDetails.Visible = ErrorFlag
        pnlButtons.Controls.Clear()
        ' Splits the enum name into words, e.g. YesNoCancel gives Yes, No, Cancel, and OKCancel
        ' gives OK, Cancel. "OK" needs its own alternative because [A-Z][a-z]+ can't match two
        ' capitals. Each word must be a DialogResult name.
        For Each word As Match In Regex.Matches(buttons.ToString(), "OK|[A-Z][a-z]+")
            Dim button As New Button With {.Text = word.Value, .DialogResult = [Enum].Parse(GetType(DialogResult), word.Value)}
            ' The handler closes the form explicitly, since a button's DialogResult only closes a
            ' form shown modally.
            AddHandler button.Click, Sub() Close()
            pnlButtons.Controls.Add(button)
        Next
        MyBase.Show()
    End Sub
End Class
