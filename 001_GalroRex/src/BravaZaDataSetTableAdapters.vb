Namespace BravaZaDataSetTableAdapters
    
    '''<summary>
    '''Fills a table of BravaZaDataSet from the database table of the same name, selecting
    '''the table's columns in their order.
    '''</summary>
    Public MustInherit Class BravaZaTableAdapterBase
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' When True, FillTable empties the table before querying, so a refill replaces the rows
        ''' instead of adding to them; set it False to keep the rows already loaded.
        ''' </summary>
        Public Property ClearBeforeFill() As Boolean = true
        
        ''' <summary>
        ''' Builds the query from the table's own schema: its TableName and its column names in
        ''' collection order. For a table named Author with columns AuthorNo, AuthorName and City
        ''' the text is "SELECT AuthorNo, AuthorName, City FROM Author". The names are joined as
        ''' they stand, without brackets, so each must be a name the server accepts unquoted, and
        ''' every column must exist in the database table.
        ''' </summary>
        Protected Function FillTable(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Dim columns As String = String.Join(", ", dataTable.Columns.Cast(Of Global.System.Data.DataColumn).Select(Function(c) c.ColumnName))
            ' The adapter gets the connection string, not an open connection, so each call makes
            ' its own connection, which Fill opens and closes again; nothing has to be opened
            ' beforehand.
            Using adapter As New SqlDataAdapter("SELECT " & columns & " FROM " & dataTable.TableName, My.Settings.BravaZaConnectionString)
                ' The clear runs before the query, so if Fill then throws, the table is left empty
                ' and does not keep its old rows.
                If (Me.ClearBeforeFill = true) Then
                    dataTable.Clear
                End If
                ' Returns Fill's count of rows added or refreshed; after a clear that is the
                ' number of rows read, and 0 for an empty database table.
                Return adapter.Fill(dataTable)
            End Using
        End Function
    End Class
    
    ''' <summary>
    ''' Each adapter below only fixes which typed table its Fill takes; the query itself comes from
    ''' that table's TableName and columns in FillTable.
    ''' </summary>
    Public Class AccountMasterTableAdapter
        Inherits BravaZaTableAdapterBase
        
        ''' <summary>
        ''' Returns the row count from FillTable; the inherited ClearBeforeFill decides whether
        ''' existing AccountMaster rows are dropped first.
        ''' </summary>
        Public Function Fill(ByVal dataTable As BravaZaDataSet.AccountMasterDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    Public Class AccountRegisterTableAdapter
        Inherits BravaZaTableAdapterBase
        
        Public Function Fill(ByVal dataTable As BravaZaDataSet.AccountRegisterDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    Public Class AuthorTableAdapter
        Inherits BravaZaTableAdapterBase
        
        Public Function Fill(ByVal dataTable As BravaZaDataSet.AuthorDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    Public Class CategoryTableAdapter
        Inherits BravaZaTableAdapterBase
        
        Public Function Fill(ByVal dataTable As BravaZaDataSet.CategoryDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    Public Class CustomerTableAdapter
        Inherits BravaZaTableAdapterBase
        
        Public Function Fill(ByVal dataTable As BravaZaDataSet.CustomerDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    Public Class DamageStockTableAdapter
        Inherits BravaZaTableAdapterBase
        
        Public Function Fill(ByVal dataTable As BravaZaDataSet.DamageStockDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    Public Class DamageStockItemTableAdapter
        Inherits BravaZaTableAdapterBase
        
        Public Function Fill(ByVal dataTable As BravaZaDataSet.DamageStockItemDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    Public Class ItemsTableAdapter
        Inherits BravaZaTableAdapterBase
        
        Public Function Fill(ByVal dataTable As BravaZaDataSet.ItemsDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    Public Class ItemSetTableAdapter
        Inherits BravaZaTableAdapterBase
        
        Public Function Fill(ByVal dataTable As BravaZaDataSet.ItemSetDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    Public Class PublisherTableAdapter
        Inherits BravaZaTableAdapterBase
        
        Public Function Fill(ByVal dataTable As BravaZaDataSet.PublisherDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    Public Class PurchaseTableAdapter
        Inherits BravaZaTableAdapterBase
        
        Public Function Fill(ByVal dataTable As BravaZaDataSet.PurchaseDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    Public Class PurchaseOrderTableAdapter
        Inherits BravaZaTableAdapterBase
        
        Public Function Fill(ByVal dataTable As BravaZaDataSet.PurchaseOrderDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    Public Class PurchaseReturnTableAdapter
        Inherits BravaZaTableAdapterBase
        
        Public Function Fill(ByVal dataTable As BravaZaDataSet.PurchaseReturnDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    Public Class SalesTableAdapter
        Inherits BravaZaTableAdapterBase
        
        Public Function Fill(ByVal dataTable As BravaZaDataSet.SalesDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    ''' <summary>
    ''' As with every adapter here, all columns the typed UserAccount table defines are read,
    ''' because the column list comes from the table and not from what a form shows.
    ''' </summary>
    Public Class UserAccountTableAdapter
        Inherits BravaZaTableAdapterBase
        
        Public Function Fill(ByVal dataTable As BravaZaDataSet.UserAccountDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    Public Class VendorTableAdapter
        Inherits BravaZaTableAdapterBase
        
        Public Function Fill(ByVal dataTable As BravaZaDataSet.VendorDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    Public Class VendorPaymentTableAdapter
        Inherits BravaZaTableAdapterBase
        
        ''' <summary>
        ''' Like the other Fill methods, this one passes straight to FillTable, so a change to the
        ''' query there changes every adapter in this namespace.
        ''' </summary>
        Public Function Fill(ByVal dataTable As BravaZaDataSet.VendorPaymentDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
End Namespace
