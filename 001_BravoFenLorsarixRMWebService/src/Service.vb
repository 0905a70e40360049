' Declares the client-side state of a SOAP proxy: a Service class that derives from
' SoapHttpClientProtocol and is bound to the ServiceSoap binding. For each remote operation it
' holds one private SendOrPostCallback and one public Completed event, paired by name.
' SendOrPostCallback is the type SoapHttpClientProtocol.InvokeAsync takes to report that an
' asynchronous call has finished. Option Strict Off allows late binding and implicit narrowing
' conversions in this file, while Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Web.Services.WebServiceBindingAttribute(Name:="ServiceSoap", [Namespace]:="http://LorsarixRM.developer/")> _
Partial Public Class Service
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Pairs by name with the public event SelectM092_RT_DEPARTMENT_QUE_FOR_WEBGatewayCompleted. To
    ''' get the event name, remove the trailing OperationCompleted from a field name and append
    ''' Completed; append EventHandler to that to get the event's delegate type. The field has no
    ''' initializer, so like any Visual Basic reference field it holds Nothing until a delegate is
    ''' assigned to it.
    ''' </summary>
    Private SelectM092_RT_DEPARTMENT_QUE_FOR_WEBGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The underscore before Gateway belongs to the stem, so the matching event is
    ''' SelectM093_RT_DEPARTMENT_APP_KBN_GatewayCompleted, with handler type
    ''' SelectM093_RT_DEPARTMENT_APP_KBN_GatewayCompletedEventHandler. If that underscore is added
    ''' or dropped on only one of the field, the event or the handler type, they no longer share a
    ''' stem. The compiler will not report it, because nothing in the class ties the three together
    ''' except their names.
    ''' </summary>
    Private SelectM093_RT_DEPARTMENT_APP_KBN_GatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SelectM095_RT_DEPARTMENT_PORTAL_SETTING_ and SelectM095_RT_DEPARTMENT_PORTAL_SETTING_DTL_
    ''' are separate stems, each with its own field and event. When editing, search for the full
    ''' stem: a search for the shorter one also matches the DTL field, the DTL event and the DTL
    ''' handler type.
    ''' </summary>
    Private SelectM095_RT_DEPARTMENT_PORTAL_SETTING_GatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM095_RT_DEPARTMENT_PORTAL_SETTING_DTL_GatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The M096 pair follows the same pattern as the M095 pair above. SelectM096_RT_EMP_DEPARTMENT_
    ''' is a prefix of SelectM096_RT_EMP_DEPARTMENT_DTL_, so a find-and-replace on the shorter stem
    ''' also rewrites the DTL field, its event and its handler type unless the match is anchored on
    ''' the following Gateway.
    ''' </summary>
    Private SelectM096_RT_EMP_DEPARTMENT_GatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM096_RT_EMP_DEPARTMENT_DTL_GatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM097_BLOCK_GatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM097_BLOCK_DTL_GatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' A SendOrPostCallback is a delegate to a Sub that takes one Object. When it is passed as the
    ''' callback to SoapHttpClientProtocol.InvokeAsync, the base class calls it after the request
    ''' finishes and passes an InvokeCompletedEventArgs as that Object. The argument carries the
    ''' returned values, any error, the cancellation flag and the caller's userState, so a delegate
    ''' stored here must cast its argument before reading them.
    ''' </summary>
    Private SelectM099_RT_MINIX_INFOGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The base class delivers the callback through the SynchronizationContext that was current
    ''' when the asynchronous call started. In a Windows Forms or WPF client it therefore runs on
    ''' the UI thread; in a process with no context it runs on a thread-pool thread. Code reached
    ''' from this callback should not assume which thread it runs on without knowing where the call
    ''' was started.
    ''' </summary>
    Private SelectM100_RT_MINIX_DBINFO_GatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SelectM102_RT_PACKAGE_REPORT_MONEY_ has an underscore before Gateway, while its FOR_WEB
    ''' sibling on the next line does not. The two events are therefore
    ''' SelectM102_RT_PACKAGE_REPORT_MONEY_GatewayCompleted and
    ''' SelectM102_RT_PACKAGE_REPORT_MONEY_FOR_WEBGatewayCompleted. Copy stems from these
    ''' declarations rather than retyping them.
    ''' </summary>
    Private SelectM102_RT_PACKAGE_REPORT_MONEY_GatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM102_RT_PACKAGE_REPORT_MONEY_FOR_WEBGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Several asynchronous calls can be outstanding on one Service instance at once, for the same
    ''' operation or different ones. The base class tells them apart by the userState object passed
    ''' to InvokeAsync, and it rejects a new call whose userState is already held by an outstanding
    ''' call. Pass a fresh object or a per-request identifier each time so that every completion can
    ''' be matched to the call that started it.
    ''' </summary>
    Private SelectM103_RT_ASSOCIATION_GatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The base class's CancelAsync takes the userState given to InvokeAsync. For a cancelled or
    ''' failed call, the Cancelled flag or the Error property of the InvokeCompletedEventArgs is
    ''' set, and reading Results then raises an exception instead of returning values. A delegate
    ''' stored here should check both before reading Results.
    ''' </summary>
    Private SelectM104_GDS_AREA_GatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM105_GDS_COUNTRY_BY_AREA_CD_GatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' M106 extends M105's BY_AREA_CD stem with _AND_COUNTRY_CD, and M112 and M113 on the next
    ''' lines reuse the same BY_AREA_CD_AND_COUNTRY_CD ending. These stems differ only in their
    ''' numbers and middle segments, so rename complete identifiers rather than shared endings.
    ''' </summary>
    Private SelectM106_GDS_CITY_BY_AREA_CD_AND_COUNTRY_CD_GatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM112_RT_DEPARTMENT_GDS_BY_AREA_CD_AND_COUNTRY_CD_GatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM113_RT_GDS_BY_AREA_CD_AND_COUNTRY_CD_GatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The stems switch from M numbers to T numbers here, but the letter and digits are only part
    ''' of each identifier. None of these fields has an initializer, so their declaration order has
    ''' no effect and they can be regrouped freely. If one ever gains an initializer that reads
    ''' another field, order will matter, because Visual Basic runs initializers in declaration
    ''' order.
    ''' </summary>
    Private SelectT001_EXCEPTIONGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectT002_SYS_INFOGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectT002_SYS_INFO_BY_RT_CDGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectT003_SYS_INQUIRYGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectT004_TAX_CACHEGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Mapper stems follow the same pairing rule without a Select prefix or a Gateway suffix: this
    ''' field pairs with T004_TAX_CACHEMapperCompleted and
    ''' T004_TAX_CACHEMapperCompletedEventHandler. It sits between the T004 select field and the
    ''' T006 mapper field, well before SelectT006_LOWFARE_CACHEGateway, so the list is not sorted by
    ''' number.
    ''' </summary>
    Private T004_TAX_CACHEMapperOperationCompleted As System.Threading.SendOrPostCallback
    
    Private T006_LOWFARE_CACHEMapperOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectT005_RQ_MNGGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' T005_RQ_MNGInsertMapper and T005_RQ_MNGUpdateMapper on the next line differ only in the
    ''' Insert or Update segment before Mapper, and each has its own field and event. A client that
    ''' starts both calls together needs a different userState for each, because the base class does
    ''' not let two outstanding calls on one instance share a userState.
    ''' </summary>
    Private T005_RQ_MNGInsertMapperOperationCompleted As System.Threading.SendOrPostCallback
    
    Private T005_RQ_MNGUpdateMapperOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The stem T005_RQ_MNG_BY_RT_CDRQ_KBNSTATUS runs several segments together with no separators,
    ''' and its event is SelectT005_RQ_MNG_BY_RT_CDRQ_KBNSTATUSGatewayCompleted exactly. Adding
    ''' underscores to this field alone, to match the style of other stems, breaks the shared stem
    ''' with the event and the handler type.
    ''' </summary>
    Private SelectT005_RQ_MNG_BY_RT_CDRQ_KBNSTATUSGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectT006_LOWFARE_CACHEGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectT007_MAIL_TRANSFERGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectT007_MAIL_TRANSFER_BY_EDIT_MGR_CDGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectT007_MAIL_TRANSFER_BATCHGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Three T007 write callbacks sit together: T007_MAIL_TRANSFERInsertMapper,
    ''' T007_MAIL_TRANSFER_RETURN_SEQInsertMapper and T007_MAIL_TRANSFERUpdateMapper. The second
    ''' puts _RETURN_SEQ inside the stem before Insert, so a search for T007_MAIL_TRANSFERInsert
    ''' finds the first but not the RETURN_SEQ variant.
    ''' </summary>
    Private T007_MAIL_TRANSFERInsertMapperOperationCompleted As System.Threading.SendOrPostCallback
    
    Private T007_MAIL_TRANSFER_RETURN_SEQInsertMapperOperationCompleted As System.Threading.SendOrPostCallback
    
    Private T007_MAIL_TRANSFERUpdateMapperOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectT008_RT_INVGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectT009_RT_INV_DTLGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectT010_RT_STATIC_PAGEGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SelectT010_RT_STATIC_PAGE_FOR_BATCHGateway ends in _FOR_BATCH, while
    ''' SelectT007_MAIL_TRANSFER_BATCHGateway ends in _BATCH. The same trailing word is spelled
    ''' differently across stems, so match each stem exactly when wiring its event.
    ''' </summary>
    Private SelectT010_RT_STATIC_PAGE_FOR_BATCHGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private T010_RT_STATIC_PAGEInsertMapperOperationCompleted As System.Threading.SendOrPostCallback
    
    Private T010_RT_STATIC_PAGEUpdateMapperOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectT011_RT_SYS_LOGGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectT011_RT_SYS_LOG_SUMMARYGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' InsertT011_RT_SYS_LOGGateway is the only stem here that combines an Insert prefix with a
    ''' Gateway suffix; the other write stems put Insert or Update just before Mapper. Its event,
    ''' InsertT011_RT_SYS_LOGGatewayCompleted, follows the same pairing rule as the other pairs, so
    ''' the prefix changes nothing about how field and event relate.
    ''' </summary>
    Private InsertT011_RT_SYS_LOGGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SelectT013_CUSTOMER_ORDER_ and SelectT013_CUSTOMER_ORDER_FOR_WEB_ both end in an underscore
    ''' before Gateway. The FOR_WEB stems of M025, M027 and M082 have no such underscore, and each
    ''' event keeps whichever form its stem uses.
    ''' </summary>
    Private SelectT013_CUSTOMER_ORDER_GatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectT013_CUSTOMER_ORDER_FOR_WEB_GatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Visual Basic identifiers are case-insensitive, so the lower-case start of
    ''' concreteExceptionMapper, startMapper and selectProcedureMapper is only cosmetic. A new
    ''' member named ConcreteExceptionMapperOperationCompleted would clash with this field instead
    ''' of sitting beside it, and the same holds for the event names with Completed.
    ''' </summary>
    Private concreteExceptionMapperOperationCompleted As System.Threading.SendOrPostCallback
    
    Private startMapperOperationCompleted As System.Threading.SendOrPostCallback
    
    Private selectProcedureMapperOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' These two stems differ only in the digits after the table prefix. The matching events
    ''' are LorsarixRM007s001act001_For_WebGatewayCompleted and
    ''' LorsarixRM011s001act001_For_WebGatewayCompleted.
    ''' </summary>
    Private LorsarixRM007s001act001_For_WebGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' These stems write For_Web in mixed case, where other stems use FOR_WEB. Because Visual Basic
    ''' ignores case in identifiers, the difference is visual only: a member added as
    ''' LorsarixRM011s001act001_FOR_WEBGatewayOperationCompleted would collide with this field.
    ''' </summary>
    Private LorsarixRM011s001act001_For_WebGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getDllListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' getDllListJhc extends the getDllList stem on the line above and pairs with
    ''' getDllListJhcCompleted. Neither stem has Gateway or Mapper, which shows that the pairing
    ''' depends only on the OperationCompleted and Completed endings, not on any suffix before them.
    ''' </summary>
    Private getDllListJhcOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GET_ACCOUNT_LIST_BY_DEPARTMENT_CDGateway begins with GET_ rather than Select, as do
    ''' GET_BASE_DEPARTMENTGateway and GET_BASE_DEPARTMENT_SITE_CDGateway further down. A search for
    ''' Select-prefixed stems alone misses these three.
    ''' </summary>
    Private GET_ACCOUNT_LIST_BY_DEPARTMENT_CDGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Zip is the shortest stem, giving the field ZipOperationCompleted, the event ZipCompleted and
    ''' the handler type ZipCompletedEventHandler. The pairing rule applies unchanged to a one-word
    ''' stem.
    ''' </summary>
    Private ZipOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The M-numbered stems start again from M001 after the T-numbered block and the stems without
    ''' numbers above, so the declarations are not in numeric order. A new field can go anywhere in
    ''' the class. Placing it at the same position as its event in the event list keeps the
    ''' one-to-one pairing easy to check by eye.
    ''' </summary>
    Private SelectM001_CARRIERGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM002_COUNTRYGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM003_AREAGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM004_CITYGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CheckCitys, CheckCityAirports and CheckAirports use a Check prefix and no Gateway suffix;
    ''' their events are CheckCitysCompleted, CheckCityAirportsCompleted and CheckAirportsCompleted.
    ''' CheckCitys must be spelled the same way in the field, the event and the handler type for the
    ''' three to share a stem.
    ''' </summary>
    Private CheckCitysOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CheckCityAirportsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CheckAirportsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM005_AIRPORTGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SelectM005_NUM_OF_AIRPORT_ has an underscore before Gateway, while the other three M005
    ''' stems around it do not. Its event is therefore SelectM005_NUM_OF_AIRPORT_GatewayCompleted.
    ''' </summary>
    Private SelectM005_NUM_OF_AIRPORT_GatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM005_AIRPORT_CITYGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM005_JP_AIRPORTGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM006_HOLIDAYGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM007_ITEM_ATTRGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM008_JP_ZIPCODEGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM009_SYS_MGRGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM010_RT_CITYGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SelectM010_RTGateway and SelectM010_RT_CITYGateway two lines up are separate stems. A search
    ''' for SelectM010_RT matches both, but a search for SelectM010_RTGateway matches only this one,
    ''' which is the safer pattern when renaming.
    ''' </summary>
    Private SelectM010_RTGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM011_RT_USECASEGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM012_RT_EMPGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The _LIST stems of M012, M013, M021, M071, M074 and M076 each sit directly after the stem
    ''' they extend, and each has its own event. For example, SelectM012_RT_EMP_LISTGatewayCompleted
    ''' sits beside SelectM012_RT_EMPGatewayCompleted.
    ''' </summary>
    Private SelectM012_RT_EMP_LISTGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM013_RT_EMP_USECASEGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM013_RT_EMP_USECASE_LISTGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM014_RT_MAILGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM015_RT_SYS_CTRL_FLGGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM016_RT_TELGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM017_TRPR_USECASEGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM018_RT_GDSGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM019_RT_GDS_TEL_NOGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM020_RT_QUEGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM021_RT_ACCOUNTGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM021_RT_ACCOUNT_LISTGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM022_COMMON_ACCOUNT_TYPEGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM023_COMMON_SUPGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM023_COMMON_SUP_BY_SUP_KBNGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Three M023 stems extend SelectM023_COMMON_SUP: BY_SUP_KBN, BY_RT_CD and BY_RT_CD_B2B. The
    ''' last one extends the one before it, so a find-and-replace on SelectM023_COMMON_SUP_BY_RT_CD
    ''' also rewrites the B2B field, event and handler type.
    ''' </summary>
    Private SelectM023_COMMON_SUP_BY_RT_CDGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM023_COMMON_SUP_BY_RT_CD_B2BGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM024_COMMON_SUP_GDSGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM025_COMMON_SUP_GDS_TEL_NOGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM025_COMMON_SUP_GDS_TEL_NO_FOR_WEBGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM026_COMMON_SUP_APP_KBNGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM027_COMMON_SUP_QUEGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM027_COMMON_SUP_QUE_FOR_WEBGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM028_COMMON_SUP_SYS_CTRL_FLGGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM029_COMMON_SUP_MAILGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM030_COMMON_SUP_TELGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM031_RT_APP_KBNGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM032_DOMESTIC_AREAGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM033_PREFECTUREGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM033_PREFECTURE_BY_AREA_CDGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM033_PREFECTURE_BY_AIRPORT_CDGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM034_CITYGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM034_CITY_BY_PREFECTURE_CDGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SHIKANSEN appears in the M035, M036 and M037 stems. M035 has a plain variant and a BY_ROUTE
    ''' variant, each with its own event, while M036 and M037 each have a single stem.
    ''' </summary>
    Private SelectM035_SHIKANSEN_STATIONGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM035_SHIKANSEN_STATION_BY_ROUTEGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM036_SHIKANSEN_ROUTEGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM037_SHIKANSEN_ROUTE_STATIONGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM038_GOODSGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM039_GOODS_SALE_FLGGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM040_RT_COMMON_TICKET_SETTINGGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM041_TICKETGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM042_TICKET_GOING_CITYGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM043_TICKET_RETURN_CITYGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM044_TICKET_GOING_FLIGHTGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM045_TICKET_RETURN_FLIGHTGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM046_TICKET_GOING_GATEWAY_CITYGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM047_TICKET_RETURN_GATEWAY_CITYGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM048_TICKET_GOING_CONNECT_FLIGHTGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SelectM049_TICKET_ONTO_ keeps an underscore before Gateway, unlike the other ticket stems
    ''' from M041 to M059 around it. Its event is therefore SelectM049_TICKET_ONTO_GatewayCompleted.
    ''' </summary>
    Private SelectM049_TICKET_ONTO_GatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM050_TICKET_FAREGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM051_TICKET_FARE_WEEKGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM052_TICKET_FARE_SPOTGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM053_TICKET_FARE_ALTER_DATEGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM054_TICKET_STOPOVERGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM055_TICKET_CONDITION_ORGGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM056_TICKET_LIMITGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM057_TICKET_BLACKOUTGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM058_TICKET_DOMESTIC_LINEGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM059_TICKET_CONDITION_NEWGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Numbering jumps from M060 to M062 here. Nothing in the class depends on the numbers being
    ''' contiguous, because each field is matched to its event by the text of the stem alone.
    ''' </summary>
    Private SelectM060_RT_TICKET_REGULATION_SETTINGGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM062_RT_TICKET_ADD_PRICE_SETTINGGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM063_RT_TICKET_PEX_SETTINGGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM064_RT_TICKET_IT_SETTINGGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM065_TICKET_RETURN_CONNECT_FLIGHTGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM066_RT_TICKET_LESS_SETTINGGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM067_RT_TICKET_SUP_SETTINGGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SelectM067_RT_TICKET_SUP_SETTING_JOIN_NM_ extends the stem on the line above and ends with
    ''' an underscore before Gateway, which the shorter stem lacks. The two events differ in the
    ''' same way.
    ''' </summary>
    Private SelectM067_RT_TICKET_SUP_SETTING_JOIN_NM_GatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM068_DOMESTIC_AIRPORTGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM068_DOMESTIC_AIRPORT_BY_PREFECTURE_CDGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM069_COMMON_SUP_EMPGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM070_COMMON_SUP_EMP_USECASEGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM071_RT_DEPARTMENTGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM071_RT_DEPARTMENT_LISTGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SelectM071_RT_DEPARTMENT_LIST_WITH_CD is a third M071 stem built on the LIST stem above it.
    ''' A search for SelectM071_RT_DEPARTMENT_LIST therefore finds two fields, two events and two
    ''' handler types.
    ''' </summary>
    Private SelectM071_RT_DEPARTMENT_LIST_WITH_CDGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GET_BASE_DEPARTMENTGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GET_BASE_DEPARTMENT_SITE_CDGateway extends GET_BASE_DEPARTMENTGateway on the line above.
    ''' Gateway follows CD in one stem and DEPARTMENT in the other, so each event name has to be
    ''' copied whole.
    ''' </summary>
    Private GET_BASE_DEPARTMENT_SITE_CDGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM072_RT_DEPARTMENT_MAILGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM073_RT_DEPARTMENT_TELGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM074_RT_DEPARTMENT_ACCOUNTGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM074_RT_DEPARTMENT_ACCOUNT_LISTGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM075_TRPR_VERSIONGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM076_COMMON_SUP_USECASEGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM076_COMMON_SUP_USECASE_LISTGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM077_RT_CARD_KBNGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM078_COMMON_SUP_CARD_KBNGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM080_HOTELGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM081_RT_CONTENTSGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM082_RT_SPECIALGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM082_RT_SPECIAL_FOR_WEBGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Several M082, M083 and M084 stems contain ZENBETO_TOP or TOP_ZENBETO in different
    ''' orders. For example, SelectM083_RT_RANKING_TOUR_ZENBETO_TOPGateway and
    ''' SelectM083_RT_RANKING_TOUR_TOP_ZENBETOGateway are two distinct members.
    ''' </summary>
    Private SelectM082_RT_SPECIAL_ZENBETO_TOPGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM083_RT_RANKINGGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM083_RT_RANKING_TOUR_ZENBETO_TOPGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM083_RT_RANKING_TOUR_TOP_ZENBETOGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM083_RT_RANKING_AIR_ZENBETO_TOPGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM083_RT_RANKING_AIR_TOP_ZENBETOGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Unlike the TOUR and AIR rankings, which have both orderings, OPTIONAL has only the
    ''' TOP_ZENBETO ordering. A ZENBETO_TOP version of this stem would be a new field and event, not
    ''' a renamed one.
    ''' </summary>
    Private SelectM083_RT_RANKING_OPTIONAL_TOP_ZENBETOGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM084_RT_INTERVIEWGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' M084 has only the ZENBETO_TOP ordering, matching the M082 special stem above, so its event
    ''' is SelectM084_RT_INTERVIEW_ZENBETO_TOPGatewayCompleted.
    ''' </summary>
    Private SelectM084_RT_INTERVIEW_ZENBETO_TOPGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SelectM085_DOME_CITY_ and SelectM086_RT_EN_INFO_ both keep the underscore before Gateway.
    ''' Their events are SelectM085_DOME_CITY_GatewayCompleted and
    ''' SelectM086_RT_EN_INFO_GatewayCompleted.
    ''' </summary>
    Private SelectM085_DOME_CITY_GatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM086_RT_EN_INFO_GatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The _NM stems from M087 to M090 have no underscore before Gateway, unlike M085 and M086 just
    ''' above. Their events are, for example, SelectM087_CARRIER_NMGatewayCompleted.
    ''' </summary>
    Private SelectM087_CARRIER_NMGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM088_COUNTRY_NMGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM089_CITY_NMGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM090_AIRPORT_NMGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectM091_RT_DEPARTMENT_GDS_TEL_NO_GatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The M091 pair repeats the M102 pattern: the plain stem ends with an underscore before
    ''' Gateway and the FOR_WEB stem does not. The events are
    ''' SelectM091_RT_DEPARTMENT_GDS_TEL_NO_GatewayCompleted and
    ''' SelectM091_RT_DEPARTMENT_GDS_TEL_NO_FOR_WEBGatewayCompleted.
    ''' </summary>
    Private SelectM091_RT_DEPARTMENT_GDS_TEL_NO_FOR_WEBGatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This last callback field shares the M092 number with the first field in the class,
    ''' SelectM092_RT_DEPARTMENT_QUE_FOR_WEBGatewayOperationCompleted. The two stems differ in the
    ''' FOR_WEB ending, and the trailing underscore here gives QUE_Gateway where the other has
    ''' WEBGateway.
    ''' </summary>
    Private SelectM092_RT_DEPARTMENT_QUE_GatewayOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This is the only field that is a Boolean rather than a SendOrPostCallback, and the only one
    ''' with no event sharing its stem, so it holds instance state rather than completion wiring. It
    ''' starts False, as any Boolean field does in Visual Basic, and keeps that value until it is
    ''' assigned.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean
    
    '''<remarks/>
    Public Event SelectM092_RT_DEPARTMENT_QUE_FOR_WEBGatewayCompleted As SelectM092_RT_DEPARTMENT_QUE_FOR_WEBGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM093_RT_DEPARTMENT_APP_KBN_GatewayCompleted As SelectM093_RT_DEPARTMENT_APP_KBN_GatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM095_RT_DEPARTMENT_PORTAL_SETTING_GatewayCompleted As SelectM095_RT_DEPARTMENT_PORTAL_SETTING_GatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM095_RT_DEPARTMENT_PORTAL_SETTING_DTL_GatewayCompleted As SelectM095_RT_DEPARTMENT_PORTAL_SETTING_DTL_GatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM096_RT_EMP_DEPARTMENT_GatewayCompleted As SelectM096_RT_EMP_DEPARTMENT_GatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM096_RT_EMP_DEPARTMENT_DTL_GatewayCompleted As SelectM096_RT_EMP_DEPARTMENT_DTL_GatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM097_BLOCK_GatewayCompleted As SelectM097_BLOCK_GatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM097_BLOCK_DTL_GatewayCompleted As SelectM097_BLOCK_DTL_GatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM099_RT_MINIX_INFOGatewayCompleted As SelectM099_RT_MINIX_INFOGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM100_RT_MINIX_DBINFO_GatewayCompleted As SelectM100_RT_MINIX_DBINFO_GatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM102_RT_PACKAGE_REPORT_MONEY_GatewayCompleted As SelectM102_RT_PACKAGE_REPORT_MONEY_GatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM102_RT_PACKAGE_REPORT_MONEY_FOR_WEBGatewayCompleted As SelectM102_RT_PACKAGE_REPORT_MONEY_FOR_WEBGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM103_RT_ASSOCIATION_GatewayCompleted As SelectM103_RT_ASSOCIATION_GatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM104_GDS_AREA_GatewayCompleted As SelectM104_GDS_AREA_GatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM105_GDS_COUNTRY_BY_AREA_CD_GatewayCompleted As SelectM105_GDS_COUNTRY_BY_AREA_CD_GatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM106_GDS_CITY_BY_AREA_CD_AND_COUNTRY_CD_GatewayCompleted As SelectM106_GDS_CITY_BY_AREA_CD_AND_COUNTRY_CD_GatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM112_RT_DEPARTMENT_GDS_BY_AREA_CD_AND_COUNTRY_CD_GatewayCompleted As SelectM112_RT_DEPARTMENT_GDS_BY_AREA_CD_AND_COUNTRY_CD_GatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM113_RT_GDS_BY_AREA_CD_AND_COUNTRY_CD_GatewayCompleted As SelectM113_RT_GDS_BY_AREA_CD_AND_COUNTRY_CD_GatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectT001_EXCEPTIONGatewayCompleted As SelectT001_EXCEPTIONGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectT002_SYS_INFOGatewayCompleted As SelectT002_SYS_INFOGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectT002_SYS_INFO_BY_RT_CDGatewayCompleted As SelectT002_SYS_INFO_BY_RT_CDGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectT003_SYS_INQUIRYGatewayCompleted As SelectT003_SYS_INQUIRYGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectT004_TAX_CACHEGatewayCompleted As SelectT004_TAX_CACHEGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event T004_TAX_CACHEMapperCompleted As T004_TAX_CACHEMapperCompletedEventHandler
    
    '''<remarks/>
    Public Event T006_LOWFARE_CACHEMapperCompleted As T006_LOWFARE_CACHEMapperCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectT005_RQ_MNGGatewayCompleted As SelectT005_RQ_MNGGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event T005_RQ_MNGInsertMapperCompleted As T005_RQ_MNGInsertMapperCompletedEventHandler
    
    '''<remarks/>
    Public Event T005_RQ_MNGUpdateMapperCompleted As T005_RQ_MNGUpdateMapperCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectT005_RQ_MNG_BY_RT_CDRQ_KBNSTATUSGatewayCompleted As SelectT005_RQ_MNG_BY_RT_CDRQ_KBNSTATUSGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectT006_LOWFARE_CACHEGatewayCompleted As SelectT006_LOWFARE_CACHEGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectT007_MAIL_TRANSFERGatewayCompleted As SelectT007_MAIL_TRANSFERGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectT007_MAIL_TRANSFER_BY_EDIT_MGR_CDGatewayCompleted As SelectT007_MAIL_TRANSFER_BY_EDIT_MGR_CDGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectT007_MAIL_TRANSFER_BATCHGatewayCompleted As SelectT007_MAIL_TRANSFER_BATCHGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event T007_MAIL_TRANSFERInsertMapperCompleted As T007_MAIL_TRANSFERInsertMapperCompletedEventHandler
    
    '''<remarks/>
    Public Event T007_MAIL_TRANSFER_RETURN_SEQInsertMapperCompleted As T007_MAIL_TRANSFER_RETURN_SEQInsertMapperCompletedEventHandler
    
    '''<remarks/>
    Public Event T007_MAIL_TRANSFERUpdateMapperCompleted As T007_MAIL_TRANSFERUpdateMapperCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectT008_RT_INVGatewayCompleted As SelectT008_RT_INVGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectT009_RT_INV_DTLGatewayCompleted As SelectT009_RT_INV_DTLGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectT010_RT_STATIC_PAGEGatewayCompleted As SelectT010_RT_STATIC_PAGEGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectT010_RT_STATIC_PAGE_FOR_BATCHGatewayCompleted As SelectT010_RT_STATIC_PAGE_FOR_BATCHGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event T010_RT_STATIC_PAGEInsertMapperCompleted As T010_RT_STATIC_PAGEInsertMapperCompletedEventHandler
    
    '''<remarks/>
    Public Event T010_RT_STATIC_PAGEUpdateMapperCompleted As T010_RT_STATIC_PAGEUpdateMapperCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectT011_RT_SYS_LOGGatewayCompleted As SelectT011_RT_SYS_LOGGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectT011_RT_SYS_LOG_SUMMARYGatewayCompleted As SelectT011_RT_SYS_LOG_SUMMARYGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event InsertT011_RT_SYS_LOGGatewayCompleted As InsertT011_RT_SYS_LOGGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectT013_CUSTOMER_ORDER_GatewayCompleted As SelectT013_CUSTOMER_ORDER_GatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectT013_CUSTOMER_ORDER_FOR_WEB_GatewayCompleted As SelectT013_CUSTOMER_ORDER_FOR_WEB_GatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event concreteExceptionMapperCompleted As concreteExceptionMapperCompletedEventHandler
    
    '''<remarks/>
    Public Event startMapperCompleted As startMapperCompletedEventHandler
    
    '''<remarks/>
    Public Event selectProcedureMapperCompleted As selectProcedureMapperCompletedEventHandler
    
    '''<remarks/>
    Public Event LorsarixRM007s001act001_For_WebGatewayCompleted As LorsarixRM007s001act001_For_WebGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event LorsarixRM011s001act001_For_WebGatewayCompleted As LorsarixRM011s001act001_For_WebGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event getDllListCompleted As getDllListCompletedEventHandler
    
    '''<remarks/>
    Public Event getDllListJhcCompleted As getDllListJhcCompletedEventHandler
    
    '''<remarks/>
    Public Event GET_ACCOUNT_LIST_BY_DEPARTMENT_CDGatewayCompleted As GET_ACCOUNT_LIST_BY_DEPARTMENT_CDGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event ZipCompleted As ZipCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM001_CARRIERGatewayCompleted As SelectM001_CARRIERGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM002_COUNTRYGatewayCompleted As SelectM002_COUNTRYGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM003_AREAGatewayCompleted As SelectM003_AREAGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM004_CITYGatewayCompleted As SelectM004_CITYGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event CheckCitysCompleted As CheckCitysCompletedEventHandler
    
    '''<remarks/>
    Public Event CheckCityAirportsCompleted As CheckCityAirportsCompletedEventHandler
    
    '''<remarks/>
    Public Event CheckAirportsCompleted As CheckAirportsCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM005_AIRPORTGatewayCompleted As SelectM005_AIRPORTGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM005_NUM_OF_AIRPORT_GatewayCompleted As SelectM005_NUM_OF_AIRPORT_GatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM005_AIRPORT_CITYGatewayCompleted As SelectM005_AIRPORT_CITYGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM005_JP_AIRPORTGatewayCompleted As SelectM005_JP_AIRPORTGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM006_HOLIDAYGatewayCompleted As SelectM006_HOLIDAYGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM007_ITEM_ATTRGatewayCompleted As SelectM007_ITEM_ATTRGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM008_JP_ZIPCODEGatewayCompleted As SelectM008_JP_ZIPCODEGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM009_SYS_MGRGatewayCompleted As SelectM009_SYS_MGRGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM010_RT_CITYGatewayCompleted As SelectM010_RT_CITYGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM010_RTGatewayCompleted As SelectM010_RTGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM011_RT_USECASEGatewayCompleted As SelectM011_RT_USECASEGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM012_RT_EMPGatewayCompleted As SelectM012_RT_EMPGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM012_RT_EMP_LISTGatewayCompleted As SelectM012_RT_EMP_LISTGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM013_RT_EMP_USECASEGatewayCompleted As SelectM013_RT_EMP_USECASEGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM013_RT_EMP_USECASE_LISTGatewayCompleted As SelectM013_RT_EMP_USECASE_LISTGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM014_RT_MAILGatewayCompleted As SelectM014_RT_MAILGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM015_RT_SYS_CTRL_FLGGatewayCompleted As SelectM015_RT_SYS_CTRL_FLGGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM016_RT_TELGatewayCompleted As SelectM016_RT_TELGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM017_TRPR_USECASEGatewayCompleted As SelectM017_TRPR_USECASEGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM018_RT_GDSGatewayCompleted As SelectM018_RT_GDSGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM019_RT_GDS_TEL_NOGatewayCompleted As SelectM019_RT_GDS_TEL_NOGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM020_RT_QUEGatewayCompleted As SelectM020_RT_QUEGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM021_RT_ACCOUNTGatewayCompleted As SelectM021_RT_ACCOUNTGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM021_RT_ACCOUNT_LISTGatewayCompleted As SelectM021_RT_ACCOUNT_LISTGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM022_COMMON_ACCOUNT_TYPEGatewayCompleted As SelectM022_COMMON_ACCOUNT_TYPEGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM023_COMMON_SUPGatewayCompleted As SelectM023_COMMON_SUPGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM023_COMMON_SUP_BY_SUP_KBNGatewayCompleted As SelectM023_COMMON_SUP_BY_SUP_KBNGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM023_COMMON_SUP_BY_RT_CDGatewayCompleted As SelectM023_COMMON_SUP_BY_RT_CDGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM023_COMMON_SUP_BY_RT_CD_B2BGatewayCompleted As SelectM023_COMMON_SUP_BY_RT_CD_B2BGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM024_COMMON_SUP_GDSGatewayCompleted As SelectM024_COMMON_SUP_GDSGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM025_COMMON_SUP_GDS_TEL_NOGatewayCompleted As SelectM025_COMMON_SUP_GDS_TEL_NOGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM025_COMMON_SUP_GDS_TEL_NO_FOR_WEBGatewayCompleted As SelectM025_COMMON_SUP_GDS_TEL_NO_FOR_WEBGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM026_COMMON_SUP_APP_KBNGatewayCompleted As SelectM026_COMMON_SUP_APP_KBNGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM027_COMMON_SUP_QUEGatewayCompleted As SelectM027_COMMON_SUP_QUEGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM027_COMMON_SUP_QUE_FOR_WEBGatewayCompleted As SelectM027_COMMON_SUP_QUE_FOR_WEBGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM028_COMMON_SUP_SYS_CTRL_FLGGatewayCompleted As SelectM028_COMMON_SUP_SYS_CTRL_FLGGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM029_COMMON_SUP_MAILGatewayCompleted As SelectM029_COMMON_SUP_MAILGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM030_COMMON_SUP_TELGatewayCompleted As SelectM030_COMMON_SUP_TELGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM031_RT_APP_KBNGatewayCompleted As SelectM031_RT_APP_KBNGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM032_DOMESTIC_AREAGatewayCompleted As SelectM032_DOMESTIC_AREAGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM033_PREFECTUREGatewayCompleted As SelectM033_PREFECTUREGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM033_PREFECTURE_BY_AREA_CDGatewayCompleted As SelectM033_PREFECTURE_BY_AREA_CDGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM033_PREFECTURE_BY_AIRPORT_CDGatewayCompleted As SelectM033_PREFECTURE_BY_AIRPORT_CDGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM034_CITYGatewayCompleted As SelectM034_CITYGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM034_CITY_BY_PREFECTURE_CDGatewayCompleted As SelectM034_CITY_BY_PREFECTURE_CDGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM035_SHIKANSEN_STATIONGatewayCompleted As SelectM035_SHIKANSEN_STATIONGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM035_SHIKANSEN_STATION_BY_ROUTEGatewayCompleted As SelectM035_SHIKANSEN_STATION_BY_ROUTEGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM036_SHIKANSEN_ROUTEGatewayCompleted As SelectM036_SHIKANSEN_ROUTEGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM037_SHIKANSEN_ROUTE_STATIONGatewayCompleted As SelectM037_SHIKANSEN_ROUTE_STATIONGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM038_GOODSGatewayCompleted As SelectM038_GOODSGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM039_GOODS_SALE_FLGGatewayCompleted As SelectM039_GOODS_SALE_FLGGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM040_RT_COMMON_TICKET_SETTINGGatewayCompleted As SelectM040_RT_COMMON_TICKET_SETTINGGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM041_TICKETGatewayCompleted As SelectM041_TICKETGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM042_TICKET_GOING_CITYGatewayCompleted As SelectM042_TICKET_GOING_CITYGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM043_TICKET_RETURN_CITYGatewayCompleted As SelectM043_TICKET_RETURN_CITYGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM044_TICKET_GOING_FLIGHTGatewayCompleted As SelectM044_TICKET_GOING_FLIGHTGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM045_TICKET_RETURN_FLIGHTGatewayCompleted As SelectM045_TICKET_RETURN_FLIGHTGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM046_TICKET_GOING_GATEWAY_CITYGatewayCompleted As SelectM046_TICKET_GOING_GATEWAY_CITYGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM047_TICKET_RETURN_GATEWAY_CITYGatewayCompleted As SelectM047_TICKET_RETURN_GATEWAY_CITYGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM048_TICKET_GOING_CONNECT_FLIGHTGatewayCompleted As SelectM048_TICKET_GOING_CONNECT_FLIGHTGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM049_TICKET_ONTO_GatewayCompleted As SelectM049_TICKET_ONTO_GatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM050_TICKET_FAREGatewayCompleted As SelectM050_TICKET_FAREGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM051_TICKET_FARE_WEEKGatewayCompleted As SelectM051_TICKET_FARE_WEEKGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM052_TICKET_FARE_SPOTGatewayCompleted As SelectM052_TICKET_FARE_SPOTGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM053_TICKET_FARE_ALTER_DATEGatewayCompleted As SelectM053_TICKET_FARE_ALTER_DATEGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM054_TICKET_STOPOVERGatewayCompleted As SelectM054_TICKET_STOPOVERGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM055_TICKET_CONDITION_ORGGatewayCompleted As SelectM055_TICKET_CONDITION_ORGGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM056_TICKET_LIMITGatewayCompleted As SelectM056_TICKET_LIMITGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM057_TICKET_BLACKOUTGatewayCompleted As SelectM057_TICKET_BLACKOUTGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM058_TICKET_DOMESTIC_LINEGatewayCompleted As SelectM058_TICKET_DOMESTIC_LINEGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM059_TICKET_CONDITION_NEWGatewayCompleted As SelectM059_TICKET_CONDITION_NEWGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM060_RT_TICKET_REGULATION_SETTINGGatewayCompleted As SelectM060_RT_TICKET_REGULATION_SETTINGGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM062_RT_TICKET_ADD_PRICE_SETTINGGatewayCompleted As SelectM062_RT_TICKET_ADD_PRICE_SETTINGGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM063_RT_TICKET_PEX_SETTINGGatewayCompleted As SelectM063_RT_TICKET_PEX_SETTINGGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM064_RT_TICKET_IT_SETTINGGatewayCompleted As SelectM064_RT_TICKET_IT_SETTINGGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM065_TICKET_RETURN_CONNECT_FLIGHTGatewayCompleted As SelectM065_TICKET_RETURN_CONNECT_FLIGHTGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM066_RT_TICKET_LESS_SETTINGGatewayCompleted As SelectM066_RT_TICKET_LESS_SETTINGGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM067_RT_TICKET_SUP_SETTINGGatewayCompleted As SelectM067_RT_TICKET_SUP_SETTINGGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM067_RT_TICKET_SUP_SETTING_JOIN_NM_GatewayCompleted As SelectM067_RT_TICKET_SUP_SETTING_JOIN_NM_GatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM068_DOMESTIC_AIRPORTGatewayCompleted As SelectM068_DOMESTIC_AIRPORTGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM068_DOMESTIC_AIRPORT_BY_PREFECTURE_CDGatewayCompleted As SelectM068_DOMESTIC_AIRPORT_BY_PREFECTURE_CDGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM069_COMMON_SUP_EMPGatewayCompleted As SelectM069_COMMON_SUP_EMPGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM070_COMMON_SUP_EMP_USECASEGatewayCompleted As SelectM070_COMMON_SUP_EMP_USECASEGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM071_RT_DEPARTMENTGatewayCompleted As SelectM071_RT_DEPARTMENTGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM071_RT_DEPARTMENT_LISTGatewayCompleted As SelectM071_RT_DEPARTMENT_LISTGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM071_RT_DEPARTMENT_LIST_WITH_CDGatewayCompleted As SelectM071_RT_DEPARTMENT_LIST_WITH_CDGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event GET_BASE_DEPARTMENTGatewayCompleted As GET_BASE_DEPARTMENTGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event GET_BASE_DEPARTMENT_SITE_CDGatewayCompleted As GET_BASE_DEPARTMENT_SITE_CDGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM072_RT_DEPARTMENT_MAILGatewayCompleted As SelectM072_RT_DEPARTMENT_MAILGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM073_RT_DEPARTMENT_TELGatewayCompleted As SelectM073_RT_DEPARTMENT_TELGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM074_RT_DEPARTMENT_ACCOUNTGatewayCompleted As SelectM074_RT_DEPARTMENT_ACCOUNTGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM074_RT_DEPARTMENT_ACCOUNT_LISTGatewayCompleted As SelectM074_RT_DEPARTMENT_ACCOUNT_LISTGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM075_TRPR_VERSIONGatewayCompleted As SelectM075_TRPR_VERSIONGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM076_COMMON_SUP_USECASEGatewayCompleted As SelectM076_COMMON_SUP_USECASEGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM076_COMMON_SUP_USECASE_LISTGatewayCompleted As SelectM076_COMMON_SUP_USECASE_LISTGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM077_RT_CARD_KBNGatewayCompleted As SelectM077_RT_CARD_KBNGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM078_COMMON_SUP_CARD_KBNGatewayCompleted As SelectM078_COMMON_SUP_CARD_KBNGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM080_HOTELGatewayCompleted As SelectM080_HOTELGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM081_RT_CONTENTSGatewayCompleted As SelectM081_RT_CONTENTSGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM082_RT_SPECIALGatewayCompleted As SelectM082_RT_SPECIALGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM082_RT_SPECIAL_FOR_WEBGatewayCompleted As SelectM082_RT_SPECIAL_FOR_WEBGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM082_RT_SPECIAL_ZENBETO_TOPGatewayCompleted As SelectM082_RT_SPECIAL_ZENBETO_TOPGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM083_RT_RANKINGGatewayCompleted As SelectM083_RT_RANKINGGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM083_RT_RANKING_TOUR_ZENBETO_TOPGatewayCompleted As SelectM083_RT_RANKING_TOUR_ZENBETO_TOPGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM083_RT_RANKING_TOUR_TOP_ZENBETOGatewayCompleted As SelectM083_RT_RANKING_TOUR_TOP_ZENBETOGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM083_RT_RANKING_AIR_ZENBETO_TOPGatewayCompleted As SelectM083_RT_RANKING_AIR_ZENBETO_TOPGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM083_RT_RANKING_AIR_TOP_ZENBETOGatewayCompleted As SelectM083_RT_RANKING_AIR_TOP_ZENBETOGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM083_RT_RANKING_OPTIONAL_TOP_ZENBETOGatewayCompleted As SelectM083_RT_RANKING_OPTIONAL_TOP_ZENBETOGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM084_RT_INTERVIEWGatewayCompleted As SelectM084_RT_INTERVIEWGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM084_RT_INTERVIEW_ZENBETO_TOPGatewayCompleted As SelectM084_RT_INTERVIEW_ZENBETO_TOPGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM085_DOME_CITY_GatewayCompleted As SelectM085_DOME_CITY_GatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM086_RT_EN_INFO_GatewayCompleted As SelectM086_RT_EN_INFO_GatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM087_CARRIER_NMGatewayCompleted As SelectM087_CARRIER_NMGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM088_COUNTRY_NMGatewayCompleted As SelectM088_COUNTRY_NMGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM089_CITY_NMGatewayCompleted As SelectM089_CITY_NMGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM090_AIRPORT_NMGatewayCompleted As SelectM090_AIRPORT_NMGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM091_RT_DEPARTMENT_GDS_TEL_NO_GatewayCompleted As SelectM091_RT_DEPARTMENT_GDS_TEL_NO_GatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM091_RT_DEPARTMENT_GDS_TEL_NO_FOR_WEBGatewayCompleted As SelectM091_RT_DEPARTMENT_GDS_TEL_NO_FOR_WEBGatewayCompletedEventHandler
    
    '''<remarks/>
    Public Event SelectM092_RT_DEPARTMENT_QUE_GatewayCompleted As SelectM092_RT_DEPARTMENT_QUE_GatewayCompletedEventHandler
    
End Class
