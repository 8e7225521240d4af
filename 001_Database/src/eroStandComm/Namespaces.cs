// Namespaces the records import but take nothing from.
namespace eroStandComm.Json { }
namespace eroStandComm.DALManager { }
namespace eroStandComm.CommHelper.Local { }
namespace eroStandComm.CommEnum { }
namespace eroStandComm.Super.Datacontract { }
namespace eroStandComm.SqlHelper { }
namespace dbAccess { }
namespace obranex.gops.component.exception { }
