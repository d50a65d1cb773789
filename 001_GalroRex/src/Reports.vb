''' <summary>
''' The report classes that the forms print with share these members: each is tied to the embedded
''' layout of its own class name. The setters ignore assignment, so the names and the generator
''' flag stay fixed.
''' </summary>
Public MustInherit Class rptNamed
    Inherits Global.CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return Me.GetType().Name & ".rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            ' do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            Return "GalroRex." & Me.ResourceName
        End Get
        Set(ByVal value As String)
            ' do nothing
        End Set
    End Property

End Class

Public Class rptAccounts
    Inherits rptNamed
End Class

Public Class rptAccounts1
    Inherits rptNamed
End Class

Public Class rptDamageStock
    Inherits rptNamed
End Class

Public Class rptDamageStockAll
    Inherits rptNamed
End Class

Public Class rptDamageStockItem
    Inherits rptNamed
End Class

Public Class rptItems
    Inherits rptNamed
End Class

Public Class rptItemsSelected
    Inherits rptNamed
End Class

Public Class rptPurchaseInvoice
    Inherits rptNamed
End Class

Public Class rptPurchaseInvoiceAll
    Inherits rptNamed
End Class

Public Class rptPurchaseItem
    Inherits rptNamed
End Class

Public Class rptPurchaseOrder
    Inherits rptNamed
End Class

Public Class rptPurchaseOrderAll
    Inherits rptNamed
End Class

Public Class rptPurchaseReturn
    Inherits rptNamed
End Class

Public Class rptPurchaseReturnAll
    Inherits rptNamed
End Class

Public Class rptPurchaseReturnItem
    Inherits rptNamed
End Class

Public Class rptSalesInvoice
    Inherits rptNamed
End Class

Public Class rptSalesInvoiceAll
    Inherits rptNamed
End Class

Public Class rptSalesItem
    Inherits rptNamed
End Class

Public Class rptVendorPaymentAll
    Inherits rptNamed
End Class
