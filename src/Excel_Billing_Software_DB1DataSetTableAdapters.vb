Imports Npgsql

' The table adapters of Excel_Billing_Software_DB1DataSet: each fills its table, named after it,
' from the billing database.
Namespace Excel_Billing_Software_DB1DataSetTableAdapters

    ''' <summary>
    ''' Subclasses add no code. Only the subclass's type name decides which database table Fill
    ''' reads, so renaming an adapter class changes its query.
    ''' </summary>
    Public MustInherit Class TableAdapterBase
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Left False (its default), Fill adds the fetched rows to those already in the table.
        ''' Where the DataTable has a primary key, DataAdapter.Fill refreshes rows whose key matches
        ''' instead of adding them again.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean

        ''' <summary>
        ''' Returns what DataAdapter.Fill returns: the number of rows added or refreshed in
        ''' dataTable.
        ''' </summary>
        Public Function Fill(ByVal dataTable As DataTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            ' GetType gives the runtime subclass, so ClientsTableAdapter reads "Clients" and
            ' logEntiesTableAdapter reads "logEnties". Replace removes every occurrence of the
            ' word, not only the suffix.
            Dim table = Me.GetType().Name.Replace("TableAdapter", "")
            ' The connection is not opened here: DataAdapter.Fill opens a closed connection itself
            ' and closes it again. The Using block disposes the connection even when the query
            ' fails.
            Using connection As New NpgsqlConnection(My.Settings.Excel_Billing_Software_DB1ConnectionString)
                ' The double quotes keep the name's case in PostgreSQL, so the table must exist
                ' with exactly the casing of the class name. Every table read this way needs an
                ' "ID" column, and rows arrive in ID order.
                Return New NpgsqlDataAdapter("SELECT * FROM """ & table & """ ORDER BY ""ID""", connection).Fill(dataTable)
            End Using
        End Function
    End Class

    ''' <summary>
    ''' One empty class per table: the class name minus "TableAdapter" is the table that Fill
    ''' queries.
    ''' </summary>
    Public Class ClientsTableAdapter : Inherits TableAdapterBase : End Class
    Public Class CompanyTableAdapter : Inherits TableAdapterBase : End Class
    Public Class CurrencyTableAdapter : Inherits TableAdapterBase : End Class
    Public Class DefaultsTableAdapter : Inherits TableAdapterBase : End Class
    Public Class FieldsTableAdapter : Inherits TableAdapterBase : End Class
    Public Class InvoiceBodyTableAdapter : Inherits TableAdapterBase : End Class
    Public Class InvoiceFieldsTableAdapter : Inherits TableAdapterBase : End Class
    Public Class InvoiceMainTableAdapter : Inherits TableAdapterBase : End Class
    Public Class InvoicePaymentTableAdapter : Inherits TableAdapterBase : End Class
    Public Class InvoiceShipmentTableAdapter : Inherits TableAdapterBase : End Class
    Public Class LanguagesTableAdapter : Inherits TableAdapterBase : End Class
    Public Class PaymentModeTableAdapter : Inherits TableAdapterBase : End Class
    Public Class ProductsTableAdapter : Inherits TableAdapterBase : End Class
    Public Class ProfileTableAdapter : Inherits TableAdapterBase : End Class
    Public Class SalesPersonalsTableAdapter : Inherits TableAdapterBase : End Class
    Public Class TermsTableAdapter : Inherits TableAdapterBase : End Class
    Public Class defaultUserTableAdapter : Inherits TableAdapterBase : End Class
    Public Class logEntiesTableAdapter : Inherits TableAdapterBase : End Class
    Public Class ShipmentModeTableAdapter : Inherits TableAdapterBase : End Class
    Public Class userMasterTableAdapter : Inherits TableAdapterBase : End Class

    Public Class TableAdapterManager
        Inherits System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        ''' <summary>
        ''' Both settings start at their defaults, False and InsertUpdateDelete, the enum's zero
        ''' value.
        ''' </summary>
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property UpdateOrder As UpdateOrderOption
        ''' <summary>
        ''' Each adapter property starts as Nothing until an instance of the adapter class of the
        ''' same name is assigned.
        ''' </summary>
        Public Property ClientsTableAdapter As ClientsTableAdapter
        Public Property CompanyTableAdapter As CompanyTableAdapter
        Public Property CurrencyTableAdapter As CurrencyTableAdapter
        Public Property DefaultsTableAdapter As DefaultsTableAdapter
        Public Property defaultUserTableAdapter As defaultUserTableAdapter
        Public Property FieldsTableAdapter As FieldsTableAdapter
        Public Property InvoiceBodyTableAdapter As InvoiceBodyTableAdapter
        Public Property InvoiceFieldsTableAdapter As InvoiceFieldsTableAdapter
        Public Property InvoiceMainTableAdapter As InvoiceMainTableAdapter
        Public Property InvoicePaymentTableAdapter As InvoicePaymentTableAdapter
        Public Property InvoiceShipmentTableAdapter As InvoiceShipmentTableAdapter
        Public Property LanguagesTableAdapter As LanguagesTableAdapter
        Public Property logEntiesTableAdapter As logEntiesTableAdapter
        Public Property PaymentModeTableAdapter As PaymentModeTableAdapter
        Public Property ProductsTableAdapter As ProductsTableAdapter
        Public Property ProfileTableAdapter As ProfileTableAdapter
        Public Property SalesPersonalsTableAdapter As SalesPersonalsTableAdapter
        Public Property ShipmentModeTableAdapter As ShipmentModeTableAdapter
        Public Property TermsTableAdapter As TermsTableAdapter
        Public Property userMasterTableAdapter As userMasterTableAdapter
    End Class

End Namespace
