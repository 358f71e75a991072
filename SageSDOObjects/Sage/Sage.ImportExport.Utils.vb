' Enumerations shared by the import and export code, with explicit numbers wherever a value must
' match one stored or expected elsewhere, and with several enums numbered so that shared names
' carry equal values.
Namespace Sage


#Region "Imports"


#Region "Enumerations"
    ''' <summary>
    ''' Numbering starts at 1, so an unassigned variable of this type holds 0, which names no
    ''' member.
    ''' </summary>
    Public Enum ProgramType
        AccountsProfessional = 1
        AccountsPlus = 2
        Accounts = 3
        InstantAccounts = 4
        InstantSIM = 5
    End Enum

    ''' <summary>
    ''' The program's own table numbers, as its custom fields and field lists store them in
    ''' AppTable.
    ''' </summary>
    Public Enum AppTableNumber
        Customer = 1
        Order = 2
        OrderItem = 3
        Product = 5
    End Enum

    Public Enum PaymentType
        PaymentOnAccount_SA = 4
        PaymentToInvoice_SR = 3
    End Enum

    Public Enum ObjectType
        SOP = 0
        Invoice = 1
        POP = 2
        Transaction = 3

    End Enum

    Public Enum OrderFormat
        NotSet = 0
        Invoice = 1
        Sales_Order = 2
        Purchase_Order = 3
        Transaction = 4

    End Enum

    ''' <summary>
    ''' Starts at 1, so a default of 0 matches no source.
    ''' </summary>
    Public Enum ImportSource
        HTTP = 1
        FTP = 2
        SQL_Server = 3
        MySQL = 4
        Access_Database = 5
        Flat_File = 6
        MyFaveShop = 7
        eBay = 8
    End Enum

    Public Enum InvoiceType
        Product_Invoice = 0
        Service_Invoice = 2
        ''' <summary>
        ''' Counts on from Service_Invoice, so the credits are 3 and 4, the proformas 5 and 7, the
        ''' quotations 6 and 8, and 1 is left unused.
        ''' </summary>
        Product_Credit
        Service_Credit
        Product_Proforma
        Product_Quotation
        Service_Proforma
        Service_Quotation
    End Enum

    Public Enum SopType
        Sales_Order = 0
        Sales_Order_Quote = 9
        Sales_Order_Proforma = 11
    End Enum

    ''' <summary>
    ''' Merges InvoiceType and SopType: the implicit count gives Sales_Order_Invoice 1 and
    ''' Sales_Order_Quote 9, and the last member is pinned to 11. Each shared name keeps the same
    ''' number as in those enums, so values convert between them by number.
    ''' </summary>
    Public Enum InvoiceSopType
        Product_Invoice = 0
        Sales_Order_Invoice
        Service_Invoice
        Product_Credit
        Service_Credit
        Product_Proforma
        Product_Quotation
        Service_Proforma
        Service_Quotation
        Sales_Order_Quote
        Sales_Order_Proforma = 11
    End Enum

    Public Enum StockItemTypes
        sdoStockItem = 0
        sdoNonStockItem = 1
        sdoServiceItem = 2
    End Enum

    Public Enum StockTransactionType
        None
        AdjustmentIn
        AdjustmentOut
        GoodsIn
        GoodsOut
        MovementIn
        MovementOut
        GoodsReturned
        DamagesIn
        DamagesOut
        WriteOff
    End Enum

    Public Enum SalesOrderStatus
        ZeroAllocated = 0
        PartAllocated
        FullAllocated
        Cancelled
        PartZeroAllocated
        PartPartAllocated
        PartFullAllocated
        PartCancelled
        Complete
        HeldPart
        Held
    End Enum

    ''' <summary>
    ''' Uses the same numbers as the matching SalesOrderStatus names, for example Complete is 8 in
    ''' both.
    ''' </summary>
    Public Enum PurchaseOrderStatus
        ZeroAllocated = 0
        FullAllocated = 2
        Cancelled = 3
        PartFullAllocated = 6
        PartCancelled = 7
        Complete = 8
    End Enum

#End Region

#End Region

End Namespace
