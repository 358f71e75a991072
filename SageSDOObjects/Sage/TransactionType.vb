' Defines the kinds of transaction as integer-backed enum members. Each member carries two
' System.ComponentModel attributes that are only metadata read through reflection: a Description
' label ending in a short code in parentheses, and a DefaultValue number. Neither attribute
' changes the member's underlying value.
Imports System.ComponentModel

Namespace Sage

    Public Enum TransactionType
        ''' <summary>
        ''' None is zero, so an unset TransactionType reads as None; its DefaultValue of 999 matches
        ''' no other member.
        ''' </summary>
        <Description("None")>
        <DefaultValue(999)>
        None = 0
        ''' <summary>
        ''' Members 1 through 18 all share DefaultValue 10, so that number alone cannot tell them
        ''' apart.
        ''' </summary>
        <Description("Sales Invoice (SI)")>
        <DefaultValue(10)>
        SalesInvoice = 1
        <Description("Sales Credit (SC)")>
        <DefaultValue(10)>
        SalesCredit = 2
        <Description("Sales Receipt (SR)")>
        <DefaultValue(10)>
        SalesReceipt = 3
        <Description("Sales Receipt On Account (SA)")>
        <DefaultValue(10)>
        SalesReceiptOnAccount = 4
        <Description("Sales Discount (SD)")>
        <DefaultValue(10)>
        SalesDiscount = 5
        <Description("Purchase Invoice (PI)")>
        <DefaultValue(10)>
        PurchaseInvoice = 6
        <Description("Purchase Credit (PC)")>
        <DefaultValue(10)>
        PurchaseCredit = 7
        <Description("Purchase Payment (PP)")>
        <DefaultValue(10)>
        PurchasePayment = 8
        <Description("Purchase Payment On Account (PA)")>
        <DefaultValue(10)>
        PurchasePaymentOnAccount = 9
        <Description("Purchase Discount (PD)")>
        <DefaultValue(10)>
        PurchaseDiscount = 10
        <Description("Bank Payment (BP)")>
        <DefaultValue(10)>
        BankPayment = 11
        <Description("Bank Receipt (BR)")>
        <DefaultValue(10)>
        BankReceipt = 12
        <Description("Cash Payment (CP)")>
        <DefaultValue(10)>
        CashPayment = 13
        <Description("Cash Receipt (CR)")>
        <DefaultValue(10)>
        CashReceipt = 14
        <Description("Journal Debit (JD)")>
        <DefaultValue(10)>
        JournalDebit = 15
        <Description("Journal Credit (JC)")>
        <DefaultValue(10)>
        JournalCredit = 16
        <Description("Visa Payment (VP)")>
        <DefaultValue(10)>
        VisaPayment = 17
        <Description("Visa Receipt (VR)")>
        <DefaultValue(10)>
        VisaReceipt = 18
        ''' <summary>
        ''' Members 19 through 22 carry DefaultValue 12.
        ''' </summary>
        <Description("Project Cost Credit (CC)")>
        <DefaultValue(12)>
        ProjectCostCredit = 19
        <Description("Project Cost Debit Charge (CD)")>
        <DefaultValue(12)>
        ProjectCostDebitCharge = 20
        ''' <summary>
        ''' Not every code is two letters: PAI and PAO have three, so read the code from between the
        ''' parentheses rather than by fixed width.
        ''' </summary>
        <Description("Project Adjustment In (PAI)")>
        <DefaultValue(12)>
        ProjectAdjustmentIn = 21
        <Description("Project Adjustment Out (PAO)")>
        <DefaultValue(12)>
        ProjectAdjustmentOut = 22
        <Description("Project Committed Cost (CO)")>
        <DefaultValue(13)>
        ProjectCommittedCost = 23
        ''' <summary>
        ''' Members 23 through 25 carry DefaultValue 13. The groups follow member numbering, not the
        ''' sales or purchase split.
        ''' </summary>
        <Description("Sales Payment (SP)")>
        <DefaultValue(13)>
        SalesPayment = 24
        <Description("Purchase Receipt (PR)")>
        <DefaultValue(13)>
        PurchaseReceipt = 25
    End Enum

End Namespace
