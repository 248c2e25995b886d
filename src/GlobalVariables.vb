Public Module GlobalVariables
    ' The password that protects the invoice sheets.
    Public oRandomPass As String = "acMenu6"
End Module
