' The typed DataSet of the billing database; its schema is Excel_Billing_Software_DB1DataSet.xsd.
Public Class Excel_Billing_Software_DB1DataSet
    Inherits System.Data.DataSet

    ''' <summary>
    ''' Each table property is set once, in the constructor, from the Tables collection that the
    ''' schema built.
    ''' </summary>
    Public ReadOnly Property Terms As DataTable
    Public ReadOnly Property Fields As DataTable
    Public ReadOnly Property SalesPersonals As DataTable
    Public ReadOnly Property Company As DataTable
    Public ReadOnly Property Clients As DataTable
    Public ReadOnly Property Products As DataTable

    Public Sub New()
        ReadXmlSchema(GetType(Excel_Billing_Software_DB1DataSet).Assembly.GetManifestResourceStream("Excel_Billing_Software_DB1DataSet.xsd"))
        ' The schema must be read first. Tables(name) gives Nothing for a name the schema lacks,
        ' so a renamed table leaves its property Nothing rather than failing here.
        Terms = Tables("Terms")
        Fields = Tables("Fields")
        SalesPersonals = Tables("SalesPersonals")
        Company = Tables("Company")
        Clients = Tables("Clients")
        Products = Tables("Products")
    End Sub
End Class
