// Stands in for the 21 versioned SDO type libraries SageDataObject100 ... SageDataObject300 that
// SageSDOObjects names: each has a thin SDOEngine over the one plain engine in Engine.cs and the
// enum members that SageSDOObjects uses (InvoiceType numbered as its GetInvoiceType(Integer) maps
// them; ProgramTypes with sdoProgramAccount = 0, the code the stand-in's workspace reports).

namespace SageDataObject100
{
    public class SDOEngine : SageDataObject.Engine { }
    public enum InvoiceType { sdoProductInvoice = 0, sdoSopInvoice = 1, sdoServiceInvoice = 2, sdoProductCredit = 3, sdoServiceCredit = 4, sdoProductProforma = 5, sdoProductQuotation = 6, sdoServiceProforma = 7, sdoServiceQuotation = 8, sdoSopQuote = 9, sdoSopProforma = 11 }
    public enum LedgerType { sdoLedgerInvoice = 0 }
    public enum ProgramTypes { sdoProgramAccount = 0, sdoProgramAccplus = 1, sdoProgramFincon = 2 }
}

namespace SageDataObject110
{
    public class SDOEngine : SageDataObject.Engine { }
    public enum InvoiceType { sdoProductInvoice = 0, sdoSopInvoice = 1, sdoServiceInvoice = 2, sdoProductCredit = 3, sdoServiceCredit = 4, sdoProductProforma = 5, sdoProductQuotation = 6, sdoServiceProforma = 7, sdoServiceQuotation = 8, sdoSopQuote = 9, sdoSopProforma = 11 }
    public enum LedgerType { sdoLedgerInvoice = 0 }
    public enum ProgramTypes { sdoProgramAccount = 0, sdoProgramAccplus = 1, sdoProgramFincon = 2 }
}

namespace SageDataObject120
{
    public class SDOEngine : SageDataObject.Engine { }
    public enum InvoiceType { sdoProductInvoice = 0, sdoSopInvoice = 1, sdoServiceInvoice = 2, sdoProductCredit = 3, sdoServiceCredit = 4, sdoProductProforma = 5, sdoProductQuotation = 6, sdoServiceProforma = 7, sdoServiceQuotation = 8, sdoSopQuote = 9, sdoSopProforma = 11 }
    public enum LedgerType { sdoLedgerInvoice = 0 }
    public enum ProgramTypes { sdoProgramAccount = 0, sdoProgramAccplus = 1, sdoProgramFincon = 2 }
}

namespace SageDataObject130
{
    public class SDOEngine : SageDataObject.Engine { }
    public enum InvoiceType { sdoProductInvoice = 0, sdoSopInvoice = 1, sdoServiceInvoice = 2, sdoProductCredit = 3, sdoServiceCredit = 4, sdoProductProforma = 5, sdoProductQuotation = 6, sdoServiceProforma = 7, sdoServiceQuotation = 8, sdoSopQuote = 9, sdoSopProforma = 11 }
    public enum LedgerType { sdoLedgerInvoice = 0 }
    public enum ProgramTypes { sdoProgramAccount = 0, sdoProgramAccplus = 1, sdoProgramFincon = 2 }
}

namespace SageDataObject140
{
    public class SDOEngine : SageDataObject.Engine { }
    public enum InvoiceType { sdoProductInvoice = 0, sdoSopInvoice = 1, sdoServiceInvoice = 2, sdoProductCredit = 3, sdoServiceCredit = 4, sdoProductProforma = 5, sdoProductQuotation = 6, sdoServiceProforma = 7, sdoServiceQuotation = 8, sdoSopQuote = 9, sdoSopProforma = 11 }
    public enum LedgerType { sdoLedgerInvoice = 0 }
    public enum ProgramTypes { sdoProgramAccount = 0, sdoProgramAccplus = 1, sdoProgramFincon = 2 }
}

namespace SageDataObject150
{
    public class SDOEngine : SageDataObject.Engine { }
    public enum InvoiceType { sdoProductInvoice = 0, sdoSopInvoice = 1, sdoServiceInvoice = 2, sdoProductCredit = 3, sdoServiceCredit = 4, sdoProductProforma = 5, sdoProductQuotation = 6, sdoServiceProforma = 7, sdoServiceQuotation = 8, sdoSopQuote = 9, sdoSopProforma = 11 }
    public enum LedgerType { sdoLedgerInvoice = 0 }
    public enum ProgramTypes { sdoProgramAccount = 0, sdoProgramAccplus = 1, sdoProgramFincon = 2, sdoProgramBook = 3, sdoProgramClientMgr = 4, sdoProgramInstant = 5, sdoProgramInstplus = 6, sdoProgramStartUp = 7 }
}

namespace SageDataObject160
{
    public class SDOEngine : SageDataObject.Engine { }
    public enum InvoiceType { sdoProductInvoice = 0, sdoSopInvoice = 1, sdoServiceInvoice = 2, sdoProductCredit = 3, sdoServiceCredit = 4, sdoProductProforma = 5, sdoProductQuotation = 6, sdoServiceProforma = 7, sdoServiceQuotation = 8, sdoSopQuote = 9, sdoSopProforma = 11 }
    public enum LedgerType { sdoLedgerInvoice = 0 }
    public enum ProgramTypes { sdoProgramAccount = 0, sdoProgramAccplus = 1, sdoProgramFincon = 2, sdoProgramBook = 3, sdoProgramClientMgr = 4, sdoProgramInstant = 5, sdoProgramInstplus = 6, sdoProgramStartUp = 7 }
}

namespace SageDataObject170
{
    public class SDOEngine : SageDataObject.Engine { }
    public enum InvoiceType { sdoProductInvoice = 0, sdoSopInvoice = 1, sdoServiceInvoice = 2, sdoProductCredit = 3, sdoServiceCredit = 4, sdoProductProforma = 5, sdoProductQuotation = 6, sdoServiceProforma = 7, sdoServiceQuotation = 8, sdoSopQuote = 9, sdoSopProforma = 11 }
    public enum LedgerType { sdoLedgerInvoice = 0 }
    public enum ProgramTypes { sdoProgramAccount = 0, sdoProgramAccplus = 1, sdoProgramFincon = 2, sdoProgramBook = 3, sdoProgramClientMgr = 4, sdoProgramInstant = 5, sdoProgramInstplus = 6, sdoProgramStartUp = 7 }
}

namespace SageDataObject180
{
    public class SDOEngine : SageDataObject.Engine { }
    public enum InvoiceType { sdoProductInvoice = 0, sdoSopInvoice = 1, sdoServiceInvoice = 2, sdoProductCredit = 3, sdoServiceCredit = 4, sdoProductProforma = 5, sdoProductQuotation = 6, sdoServiceProforma = 7, sdoServiceQuotation = 8, sdoSopQuote = 9, sdoSopProforma = 11 }
    public enum LedgerType { sdoLedgerInvoice = 0 }
    public enum ProgramTypes { sdoProgramAccount = 0, sdoProgramAccplus = 1, sdoProgramFincon = 2, sdoProgramBook = 3, sdoProgramClientMgr = 4, sdoProgramInstant = 5, sdoProgramInstplus = 6, sdoProgramStartUp = 7 }
}

namespace SageDataObject190
{
    public class SDOEngine : SageDataObject.Engine { }
    public enum InvoiceType { sdoProductInvoice = 0, sdoSopInvoice = 1, sdoServiceInvoice = 2, sdoProductCredit = 3, sdoServiceCredit = 4, sdoProductProforma = 5, sdoProductQuotation = 6, sdoServiceProforma = 7, sdoServiceQuotation = 8, sdoSopQuote = 9, sdoSopProforma = 11 }
    public enum LedgerType { sdoLedgerInvoice = 0 }
    public enum ProgramTypes { sdoProgramAccount = 0, sdoProgramAccplus = 1, sdoProgramFincon = 2, sdoProgramBook = 3, sdoProgramClientMgr = 4, sdoProgramInstant = 5, sdoProgramInstplus = 6, sdoProgramStartUp = 7 }
}

namespace SageDataObject200
{
    public class SDOEngine : SageDataObject.Engine { }
    public enum InvoiceType { sdoProductInvoice = 0, sdoSopInvoice = 1, sdoServiceInvoice = 2, sdoProductCredit = 3, sdoServiceCredit = 4, sdoProductProforma = 5, sdoProductQuotation = 6, sdoServiceProforma = 7, sdoServiceQuotation = 8, sdoSopQuote = 9, sdoSopProforma = 11 }
    public enum LedgerType { sdoLedgerInvoice = 0 }
    public enum ProgramTypes { sdoProgramAccount = 0, sdoProgramAccplus = 1, sdoProgramFincon = 2, sdoProgramBook = 3, sdoProgramClientMgr = 4, sdoProgramInstant = 5, sdoProgramInstplus = 6, sdoProgramStartUp = 7 }
}

namespace SageDataObject210
{
    public class SDOEngine : SageDataObject.Engine { }
    public enum InvoiceType { sdoProductInvoice = 0, sdoSopInvoice = 1, sdoServiceInvoice = 2, sdoProductCredit = 3, sdoServiceCredit = 4, sdoProductProforma = 5, sdoProductQuotation = 6, sdoServiceProforma = 7, sdoServiceQuotation = 8, sdoSopQuote = 9, sdoSopProforma = 11 }
    public enum LedgerType { sdoLedgerInvoice = 0 }
    public enum ProgramTypes { sdoProgramAccount = 0, sdoProgramAccplus = 1, sdoProgramFincon = 2, sdoProgramBook = 3, sdoProgramClientMgr = 4, sdoProgramInstant = 5, sdoProgramInstplus = 6, sdoProgramStartUp = 7 }
}

namespace SageDataObject220
{
    public class SDOEngine : SageDataObject.Engine { }
    public enum InvoiceType { sdoProductInvoice = 0, sdoSopInvoice = 1, sdoServiceInvoice = 2, sdoProductCredit = 3, sdoServiceCredit = 4, sdoProductProforma = 5, sdoProductQuotation = 6, sdoServiceProforma = 7, sdoServiceQuotation = 8, sdoSopQuote = 9, sdoSopProforma = 11 }
    public enum LedgerType { sdoLedgerInvoice = 0 }
    public enum ProgramTypes { sdoProgramAccount = 0, sdoProgramAccplus = 1, sdoProgramFincon = 2, sdoProgramBook = 3, sdoProgramClientMgr = 4, sdoProgramInstant = 5, sdoProgramInstplus = 6, sdoProgramStartUp = 7 }
}

namespace SageDataObject230
{
    public class SDOEngine : SageDataObject.Engine { }
    public enum InvoiceType { sdoProductInvoice = 0, sdoSopInvoice = 1, sdoServiceInvoice = 2, sdoProductCredit = 3, sdoServiceCredit = 4, sdoProductProforma = 5, sdoProductQuotation = 6, sdoServiceProforma = 7, sdoServiceQuotation = 8, sdoSopQuote = 9, sdoSopProforma = 11 }
    public enum LedgerType { sdoLedgerInvoice = 0 }
    public enum ProgramTypes { sdoProgramAccount = 0, sdoProgramAccplus = 1, sdoProgramFincon = 2, sdoProgramBook = 3, sdoProgramClientMgr = 4, sdoProgramInstant = 5, sdoProgramInstplus = 6, sdoProgramStartUp = 7 }
}

namespace SageDataObject240
{
    public class SDOEngine : SageDataObject.Engine { }
    public enum InvoiceType { sdoProductInvoice = 0, sdoSopInvoice = 1, sdoServiceInvoice = 2, sdoProductCredit = 3, sdoServiceCredit = 4, sdoProductProforma = 5, sdoProductQuotation = 6, sdoServiceProforma = 7, sdoServiceQuotation = 8, sdoSopQuote = 9, sdoSopProforma = 11 }
    public enum LedgerType { sdoLedgerInvoice = 0 }
    public enum ProgramTypes { sdoProgramAccount = 0, sdoProgramAccplus = 1, sdoProgramFincon = 2, sdoProgramBook = 3, sdoProgramClientMgr = 4, sdoProgramInstant = 5, sdoProgramInstplus = 6, sdoProgramStartUp = 7 }
}

namespace SageDataObject250
{
    public class SDOEngine : SageDataObject.Engine { }
    public enum InvoiceType { sdoProductInvoice = 0, sdoSopInvoice = 1, sdoServiceInvoice = 2, sdoProductCredit = 3, sdoServiceCredit = 4, sdoProductProforma = 5, sdoProductQuotation = 6, sdoServiceProforma = 7, sdoServiceQuotation = 8, sdoSopQuote = 9, sdoSopProforma = 11 }
    public enum LedgerType { sdoLedgerInvoice = 0 }
    public enum ProgramTypes { sdoProgramAccount = 0, sdoProgramAccplus = 1, sdoProgramFincon = 2, sdoProgramBook = 3, sdoProgramClientMgr = 4, sdoProgramInstant = 5, sdoProgramInstplus = 6, sdoProgramStartUp = 7 }
}

namespace SageDataObject260
{
    public class SDOEngine : SageDataObject.Engine { }
    public enum InvoiceType { sdoProductInvoice = 0, sdoSopInvoice = 1, sdoServiceInvoice = 2, sdoProductCredit = 3, sdoServiceCredit = 4, sdoProductProforma = 5, sdoProductQuotation = 6, sdoServiceProforma = 7, sdoServiceQuotation = 8, sdoSopQuote = 9, sdoSopProforma = 11 }
    public enum LedgerType { sdoLedgerInvoice = 0 }
    public enum ProgramTypes { sdoProgramAccount = 0, sdoProgramAccplus = 1, sdoProgramFincon = 2, sdoProgramBook = 3, sdoProgramClientMgr = 4, sdoProgramInstant = 5, sdoProgramInstplus = 6, sdoProgramStartUp = 7 }
}

namespace SageDataObject270
{
    public class SDOEngine : SageDataObject.Engine { }
    public enum InvoiceType { sdoProductInvoice = 0, sdoSopInvoice = 1, sdoServiceInvoice = 2, sdoProductCredit = 3, sdoServiceCredit = 4, sdoProductProforma = 5, sdoProductQuotation = 6, sdoServiceProforma = 7, sdoServiceQuotation = 8, sdoSopQuote = 9, sdoSopProforma = 11 }
    public enum LedgerType { sdoLedgerInvoice = 0 }
    public enum ProgramTypes { sdoProgramAccount = 0, sdoProgramAccplus = 1, sdoProgramFincon = 2, sdoProgramBook = 3, sdoProgramClientMgr = 4, sdoProgramInstant = 5, sdoProgramInstplus = 6, sdoProgramStartUp = 7 }
}

namespace SageDataObject280
{
    public class SDOEngine : SageDataObject.Engine { }
    public enum InvoiceType { sdoProductInvoice = 0, sdoSopInvoice = 1, sdoServiceInvoice = 2, sdoProductCredit = 3, sdoServiceCredit = 4, sdoProductProforma = 5, sdoProductQuotation = 6, sdoServiceProforma = 7, sdoServiceQuotation = 8, sdoSopQuote = 9, sdoSopProforma = 11 }
    public enum LedgerType { sdoLedgerInvoice = 0 }
    public enum ProgramTypes { sdoProgramAccount = 0, sdoProgramAccplus = 1, sdoProgramFincon = 2, sdoProgramBook = 3, sdoProgramClientMgr = 4, sdoProgramInstant = 5, sdoProgramInstplus = 6, sdoProgramStartUp = 7 }
}

namespace SageDataObject290
{
    public class SDOEngine : SageDataObject.Engine { }
    public enum InvoiceType { sdoProductInvoice = 0, sdoSopInvoice = 1, sdoServiceInvoice = 2, sdoProductCredit = 3, sdoServiceCredit = 4, sdoProductProforma = 5, sdoProductQuotation = 6, sdoServiceProforma = 7, sdoServiceQuotation = 8, sdoSopQuote = 9, sdoSopProforma = 11 }
    public enum LedgerType { sdoLedgerInvoice = 0 }
    public enum ProgramTypes { sdoProgramAccount = 0, sdoProgramAccplus = 1, sdoProgramFincon = 2, sdoProgramBook = 3, sdoProgramClientMgr = 4, sdoProgramInstant = 5, sdoProgramInstplus = 6, sdoProgramStartUp = 7 }
}

namespace SageDataObject300
{
    public class SDOEngine : SageDataObject.Engine { }
    public enum InvoiceType { sdoProductInvoice = 0, sdoSopInvoice = 1, sdoServiceInvoice = 2, sdoProductCredit = 3, sdoServiceCredit = 4, sdoProductProforma = 5, sdoProductQuotation = 6, sdoServiceProforma = 7, sdoServiceQuotation = 8, sdoSopQuote = 9, sdoSopProforma = 11 }
    public enum LedgerType { sdoLedgerInvoice = 0 }
    public enum ProgramTypes { sdoProgramAccount = 0, sdoProgramAccplus = 1, sdoProgramFincon = 2, sdoProgramBook = 3, sdoProgramClientMgr = 4, sdoProgramInstant = 5, sdoProgramInstplus = 6, sdoProgramStartUp = 7 }
}
