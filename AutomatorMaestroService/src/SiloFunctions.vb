' Declares SiloFunctions, a SOAP client proxy that inherits SoapHttpClientProtocol and is bound to
' the SiloFunctionsSoap binding, so the endpoint URL, credentials, timeouts and the Invoke and
' InvokeAsync machinery all come from the base class. For each remote operation the class pairs a
' private SendOrPostCallback slot with a public event named after the same operation plus
' Completed, typed by a matching handler delegate that callers subscribe to. The XmlInclude
' attribute lets XmlSerializer recognise the Task type when it appears in a message.
' DebuggerStepThrough makes the debugger step over this class's members, and
' DesignerCategory("code") opens the file as code rather than in a component designer. Option
' Strict Off lets this file use implicit narrowing conversions and late binding.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="SiloFunctionsSoap", [Namespace]:="http://tempuri.org/"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Task))>  _
Partial Public Class SiloFunctions
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' A SendOrPostCallback is a System.Threading delegate that takes a single Object state
    ''' argument, and it is the delegate type the inherited InvokeAsync accepts as its completion
    ''' callback. Each callback field in this block is Nothing until assigned, belongs to one proxy
    ''' instance, and is visible to every part of this Partial class, so code that reads a slot has
    ''' to allow for Nothing.
    ''' </summary>
    Private VehicleBrandsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This is kept apart from the VehicleBrands slot, so assigning one vehicle lookup's callback
    ''' leaves the other lookups' slots untouched.
    ''' </summary>
    Private VehicleTypesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The field name is the operation name plus OperationCompleted, while the matching event uses
    ''' just Completed. That suffix difference is what lets the field and the
    ''' VehicleColoursCompleted event coexist in one class without a name clash.
    ''' </summary>
    Private VehicleColoursOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This is one of several bulletin slots, alongside CheckBulletins, CheckBulletinsEx and the
    ''' singular Bulletin. Each is an independent field, so a change made to one is not carried over
    ''' to the others.
    ''' </summary>
    Private GetBulletinsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The delegate stored here receives its state as a plain Object. Whatever consumes it gets
    ''' untyped data, and with Option Strict Off, conversions from that Object happen implicitly and
    ''' can fail only at run time.
    ''' </summary>
    Private RealtimeFindOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This slot is tied by name to the ExportDarkNetCompleted event declared below. Renaming the
    ''' field or the event without the other leaves the pair mismatched.
    ''' </summary>
    Private ExportDarkNetOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CheckBulletins and CheckBulletinsEx own separate slots, so a callback stored for one variant
    ''' cannot overwrite the reference held for the other.
    ''' </summary>
    Private CheckBulletinsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This slot is separate from the CheckBulletins slot above. Assigning either one leaves the
    ''' other unchanged.
    ''' </summary>
    Private CheckBulletinsExOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetAlerts differs from the GetAlert slot further down only by its final letter. Wiring code
    ''' that picks the wrong one attaches a callback to the other operation.
    ''' </summary>
    Private GetAlertsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ClearAlert is distinct from the NotificationsClear and EPMIssuesClear slots further down.
    ''' The clearing operations share no callback field.
    ''' </summary>
    Private ClearAlertOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The singular Bulletin slot is not the same field as GetBulletins or CheckBulletins above,
    ''' despite the shared stem.
    ''' </summary>
    Private BulletinOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' PanicEx is declared near the top, while the plain Panic slot sits near the end of the block.
    ''' Field declaration order has no effect at run time, so the two are edited independently.
    ''' </summary>
    Private PanicExOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' RenderReport and RenderReportEx each own a slot. ViewReport, SiloReport, DeployReport and
    ''' ManagerReports further down are still other, separate slots.
    ''' </summary>
    Private RenderReportOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This is the Ex companion of RenderReport. It holds its own delegate reference, so both
    ''' report renderings can have callbacks assigned at once.
    ''' </summary>
    Private RenderReportExOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This begins a run of Silo-prefixed slots, from SiloCallback through SiloBuyOptions.
    ''' SiloReport, declared much further down, is outside this run but follows the same field
    ''' shape.
    ''' </summary>
    Private SiloCallbackOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SiloServiceRequest is distinct from RequestQuote and RequestToCloseJobcard further down. The
    ''' word Request in each name does not link their slots.
    ''' </summary>
    Private SiloServiceRequestOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This is the SiloRoadside slot, an independent field inside the Silo-prefixed run and Nothing
    ''' until assigned.
    ''' </summary>
    Private SiloRoadsideOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SiloBuy and SiloBuyOptions two fields below share a prefix but not a field. Each needs its
    ''' own assignment.
    ''' </summary>
    Private SiloBuyOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SiloLocation is one of several location-named slots, alongside WifiLocation and
    ''' GetLocationEx. None of them shares a delegate with another.
    ''' </summary>
    Private SiloLocationOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SiloActions is an independent slot. Its name shares nothing with the Command or
    ''' ExecuteCommand slots further down.
    ''' </summary>
    Private SiloActionsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This is the last slot of the Silo-prefixed run. Adding a new Silo operation here means
    ''' declaring both a field of this shape and a matching Completed event.
    ''' </summary>
    Private SiloBuyOptionsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CheckWork and CheckActiveWork follow the same plain and Active pairing as CheckAlarms with
    ''' CheckActiveAlarms, and FetchAlarms with FetchActiveAlarms, near the end of the block. Every
    ''' member of each pair has its own slot.
    ''' </summary>
    Private CheckWorkOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This is the Active variant of CheckWork. It is a separate field, so completing one variant
    ''' leaves the other's reference as it was.
    ''' </summary>
    Private CheckActiveWorkOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetDiary is distinct from the WorkSaveDiary, SaveDiary, EPMIssueDiary and AndroidSiteDiary
    ''' slots. The diary-related operations share no callback field.
    ''' </summary>
    Private GetDiaryOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetWork sits next to CheckWork and CheckActiveWork but is a third, independent slot.
    ''' </summary>
    Private GetWorkOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CheckTasks is plural, like EndTasks and MyTasks, while RegisterTask, FinishTask and
    ''' FinishTaskEx are singular. Names must be matched exactly when pairing a field with its
    ''' event.
    ''' </summary>
    Private CheckTasksOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' EndTasks is an independent slot and is unrelated at field level to the FinishTask and
    ''' FinishTaskEx slots further down.
    ''' </summary>
    Private EndTasksOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' WorkSaveDiary and the later SaveDiary slot differ only by the Work prefix. Each has its own
    ''' field and its own Completed event.
    ''' </summary>
    Private WorkSaveDiaryOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' WorkSaveOutcome is its own slot and has no Outcome-named counterpart elsewhere in the block.
    ''' </summary>
    Private WorkSaveOutcomeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SiteAlarms and AlarmSites, the next slot, use the same two words in opposite order and are
    ''' separate fields. ManageAsset and AssetManage further down follow the same reversed pattern.
    ''' </summary>
    Private SiteAlarmsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This is the reversed-name partner of SiteAlarms. Confusing the two pairs a callback with the
    ''' wrong operation.
    ''' </summary>
    Private AlarmSitesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This is the singular GetAlert slot. It is not the GetAlerts field above, and it is also
    ''' separate from AlertsInVicinity further down.
    ''' </summary>
    Private GetAlertOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CheckData is an independent slot, Nothing until assigned, like every callback field here.
    ''' </summary>
    Private CheckDataOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Modules, Lessons, Tests and Instructions form a consecutive run of plain-named slots. Each
    ''' is a distinct field.
    ''' </summary>
    Private ModulesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private LessonsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Tests is distinct from the TestMode, TestResults and xTestDatabase slots further down.
    ''' Sharing the word Test does not make them share a delegate.
    ''' </summary>
    Private TestsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Instructions is not the GetInstructions slot declared later, so the two names cannot be used
    ''' interchangeably.
    ''' </summary>
    Private InstructionsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Managers is distinct from the ManagerReports, ManagerDisciplines, ManagerSites and
    ''' ManagerData slots. Only the exact name identifies the matching event.
    ''' </summary>
    Private ManagersOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' MyTasks belongs to a My-prefixed family with MySites, MyJobcards and MySynapse. Each is
    ''' separate from its unprefixed namesake, for example Jobcards or Synapses.
    ''' </summary>
    Private MyTasksOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' TaskDetails is its own slot and unrelated at field level to TaskAdministration or
    ''' AssetDetails.
    ''' </summary>
    Private TaskDetailsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ChecklistSections, ChecklistQuestions and the plain Checklist slot are three fields. The
    ''' plain Sections and Questions slots further down are two more, separate from these.
    ''' </summary>
    Private ChecklistSectionsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' MenuSections, Dishes, ListOrders, ListStores and OrderDish are consecutive independent
    ''' slots.
    ''' </summary>
    Private MenuSectionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DishesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The List-prefixed slots here, ListOrders and ListStores, and ListObservations below, are
    ''' unrelated fields despite the shared prefix.
    ''' </summary>
    Private ListOrdersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ListStoresOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' OrderDish is distinct from the Dishes slot two fields up. One fetches under the plural name
    ''' and the other under the verb-led name, and their events differ the same way.
    ''' </summary>
    Private OrderDishOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ChecklistQuestions is not the plain Questions slot further down, so a callback stored in one
    ''' is invisible to the other.
    ''' </summary>
    Private ChecklistQuestionsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' StoreProximity stands alone. AlertsInVicinity and ClosestSite further down are separate
    ''' slots.
    ''' </summary>
    Private StoreProximityOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' AnswerQuestion and AnswerPhoto begin one of several answer-related groups. The plain Answer,
    ''' SaveAnswerPhoto, mobileAnswer and AndroidAnswers slots are all separate fields.
    ''' </summary>
    Private AnswerQuestionOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' AnswerPhoto and the later SaveAnswerPhoto differ only by the Save prefix. Each holds its own
    ''' delegate reference.
    ''' </summary>
    Private AnswerPhotoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetRecipe, GetIngredients and GetInstructions are distinct Get-prefixed slots. Only
    ''' GetInstructions has an unprefixed twin, the Instructions slot above.
    ''' </summary>
    Private GetRecipeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ListObservations is one of many observation-named slots. It shares no state with
    ''' SaveObservation, Observation or AndroidObservations.
    ''' </summary>
    Private ListObservationsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetIngredientsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This is the GetInstructions slot, separate from the Instructions slot declared earlier.
    ''' </summary>
    Private GetInstructionsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DigitisePhoto and DigitiseFile are paired by prefix only. Each needs its own assignment.
    ''' </summary>
    Private DigitisePhotoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DigitiseFileOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SaveObservation, ObservationPhoto, Observation, ObservedPhoto and SaveObservationPhoto are
    ''' all distinct fields. ObservationPhoto and ObservedPhoto in particular differ by only a few
    ''' letters.
    ''' </summary>
    Private SaveObservationOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ObservationPhoto is not the later SaveObservationPhoto or ObservedPhoto slot.
    ''' </summary>
    Private ObservationPhotoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' RegisterTask is one of several Register-prefixed slots, alongside RegisterPerson,
    ''' RegisterPersonDone, RegisterEvent and RegisterAlarm.
    ''' </summary>
    Private RegisterTaskOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Unlike most Ex pairs in this block, FinishTaskEx is declared before its plain FinishTask
    ''' partner. Order carries no meaning, and the two slots remain independent.
    ''' </summary>
    Private FinishTaskExOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This is the plain FinishTask slot, separate from FinishTaskEx directly above.
    ''' </summary>
    Private FinishTaskOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' TaskAdministration stands alone. It is unrelated at field level to the Task type named in
    ''' the class's XmlInclude attribute.
    ''' </summary>
    Private TaskAdministrationOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Cell, Position and AssetPosition are consecutive position-related slots, and HostPosition
    ''' near the end is another separate one.
    ''' </summary>
    Private CellOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Position is distinct from AssetPosition and HostPosition. Each position-related slot has its
    ''' own event.
    ''' </summary>
    Private PositionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AssetPositionOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SetMonitor and the later SetCommand share only the Set prefix.
    ''' </summary>
    Private SetMonitorOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' QuickSite and QuickDevices are separate slots. QuickDevices is also distinct from the plain
    ''' Devices slot further down.
    ''' </summary>
    Private QuickSiteOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SynapseName, SynapseSites, MySynapse and Synapses are four distinct synapse-named slots.
    ''' </summary>
    Private SynapseNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SynapseSites is one of many Sites-suffixed slots, alongside Sites, MySites,
    ''' ObservationSites, AssetSites, AlarmSites, SSPSites, ManagerSites, EPMSites and AndroidSites,
    ''' and each is its own field.
    ''' </summary>
    Private SynapseSitesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private QuickDevicesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The plain Observation slot is not SaveObservation or ListObservations. Its event is
    ''' ObservationCompleted, with no prefix.
    ''' </summary>
    Private ObservationOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ObservedPhoto is spelled differently from ObservationPhoto above, and the two are separate
    ''' fields.
    ''' </summary>
    Private ObservedPhotoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' JobcardSignature opens a spread of jobcard-related slots, including Jobcards,
    ''' RequestToCloseJobcard, JobcardPhotoAlocation, MyJobcards, AndroidJobcards and
    ''' AndroidJobcardsUpdate.
    ''' </summary>
    Private JobcardSignatureOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' RequestQuote is independent of SiloServiceRequest and RequestToCloseJobcard.
    ''' </summary>
    Private RequestQuoteOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Command is one of several command-named slots, alongside ExecuteCommand, ExecuteCommandSilo,
    ''' mobileExecuteCommand and SetCommand. Each has its own field and event.
    ''' </summary>
    Private CommandOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Timesheet stands alone. It has no related slot elsewhere in the block.
    ''' </summary>
    Private TimesheetOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ActiveIssues and SignoffIssues sit among other issue-named slots such as EPMIssues,
    ''' MaestroIssues, AckIssue and AssetIssue. None of these shares a field.
    ''' </summary>
    Private ActiveIssuesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SignoffIssuesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Teams is an independent slot, Nothing until assigned.
    ''' </summary>
    Private TeamsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The plain Jobcards slot is separate from MyJobcards and AndroidJobcards.
    ''' </summary>
    Private JobcardsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ResolutionSymptoms, ResolutionSave and ResolutionSolutions share a prefix but are three
    ''' fields.
    ''' </summary>
    Private ResolutionSymptomsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' PartTypes is distinct from the PartStok and PartSave slots below.
    ''' </summary>
    Private PartTypesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' AssetDetails and AssetDetailsQrScan are separate. The QrScan suffix marks a different
    ''' operation name, not a mode of this one.
    ''' </summary>
    Private AssetDetailsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SaveDiary is the unprefixed counterpart of WorkSaveDiary, and it has its own event.
    ''' </summary>
    Private SaveDiaryOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SaveComment and RetrieveComment are consecutive but independent slots.
    ''' </summary>
    Private SaveCommentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private RetrieveCommentOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' PartStokSelections and PartStokSave keep the spelling Stok. The field, the event and the
    ''' handler type must all use that same spelling to stay paired.
    ''' </summary>
    Private PartStokSelectionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private PartStokSaveOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' PartSave is not PartStokSave. The names differ only by the Stok infix.
    ''' </summary>
    Private PartSaveOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' RequestToCloseJobcard is one of the jobcard-related slots and is separate from the Jobcards
    ''' slot itself.
    ''' </summary>
    Private RequestToCloseJobcardOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Advice is a stand-alone slot with no related names in the block.
    ''' </summary>
    Private AdviceOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This is the QrScan variant of AssetDetails, held in its own field.
    ''' </summary>
    Private AssetDetailsQrScanOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The name keeps the spelling Alocation. Matching code must reproduce it exactly, because a
    ''' corrected spelling would not refer to this field.
    ''' </summary>
    Private JobcardPhotoAlocationOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ResolutionSave and ResolutionSolutions are adjacent but independent slots.
    ''' </summary>
    Private ResolutionSaveOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ResolutionSolutionsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' MyJobcards is the My-prefixed counterpart of Jobcards and has a separate field.
    ''' </summary>
    Private MyJobcardsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The plain Checklist slot is separate from ChecklistSections and ChecklistQuestions.
    ''' </summary>
    Private ChecklistOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Enroll and the later CreateEnrollmentFolder are distinct slots, so each needs its own
    ''' assignment.
    ''' </summary>
    Private EnrollOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' HandheldLicense is one of several license-named slots, alongside AndroidLicense, License and
    ''' CheckLicense, and each has its own field.
    ''' </summary>
    Private HandheldLicenseOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' HuntingRegister is separate from SaveHunt and SaveHuntEx further down.
    ''' </summary>
    Private HuntingRegisterOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' MetaDocuments is distinct from ManageDocumentVersion further down.
    ''' </summary>
    Private MetaDocumentsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' LogActivity, AndroidLogs and SaveLog are three separate log-named slots.
    ''' </summary>
    Private LogActivityOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SiteEPMName sits apart from the EPM-prefixed run further down and is not part of it.
    ''' </summary>
    Private SiteEPMNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This begins the Capture-named slots, from CaptureTypes through CaptureAnswer.
    ''' AndroidCapturePoints, AndroidCaptures and AndroidCaptureData later are further separate
    ''' fields.
    ''' </summary>
    Private CaptureTypesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private EntityTypesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CapturePoints and CapturePointDetails are distinct, and so is AndroidCapturePoints.
    ''' </summary>
    Private CapturePointsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CapturePointDetailsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CapturePersonOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The plain Capture slot is separate from every longer Capture-prefixed name around it.
    ''' </summary>
    Private CaptureOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CaptureAnswerOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This begins the Android-prefixed run, which ends with AndroidAnswersPhotos. Each member
    ''' pairs with an event of the same prefixed name, not with the unprefixed slot it resembles.
    ''' </summary>
    Private AndroidSitesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AndroidPlantsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AndroidObservationTypesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AndroidObservationClassesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' AndroidAssessments is separate from Assessments, mobileGetAssessments and
    ''' ScheduleAssessment.
    ''' </summary>
    Private AndroidAssessmentsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AndroidUsersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AndroidPrivilegesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' AndroidLeave is an independent slot within the Android run.
    ''' </summary>
    Private AndroidLeaveOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AndroidPersonsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AndroidAttendanceOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AndroidObservationsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AndroidLogsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' AndroidLicense is not the License or HandheldLicense slot.
    ''' </summary>
    Private AndroidLicenseOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AndroidCapturePointsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AndroidJobcardsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' AndroidJobcardsUpdate is a separate field from AndroidJobcards directly above.
    ''' </summary>
    Private AndroidJobcardsUpdateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AndroidWasteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AndroidCapturesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AndroidCaptureDataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AndroidStatsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AndroidSiteDiaryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AndroidAnswersOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' AndroidAnswersPhotos is the last Android-prefixed slot and is separate from AndroidAnswers
    ''' just before it.
    ''' </summary>
    Private AndroidAnswersPhotosOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CheckPlateAsync is a slot in its own right and differs from CheckPlate further down. The
    ''' Async in its name is part of the operation name, so its event is CheckPlateAsyncCompleted
    ''' rather than CheckPlateCompleted.
    ''' </summary>
    Private CheckPlateAsyncOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Traps is a stand-alone slot.
    ''' </summary>
    Private TrapsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' RegisterPerson and RegisterPersonDone are separate fields. Completing one does not touch the
    ''' other's reference.
    ''' </summary>
    Private RegisterPersonOperationCompleted As System.Threading.SendOrPostCallback
    
    Private RegisterPersonDoneOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DarkDatabase is independent of ExportDarkNet near the top despite the shared stem.
    ''' </summary>
    Private DarkDatabaseOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Visual Basic identifiers are case-insensitive, so the lower-case ceoSubmit and idem, the
    ''' mobile-prefixed names and xTestDatabase would clash with any new member that differs from
    ''' them only in letter case.
    ''' </summary>
    Private ceoSubmitOperationCompleted As System.Threading.SendOrPostCallback
    
    Private idemOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The plain Sites slot is separate from MySites, ObservationSites, AssetSites, SpecificSites
    ''' and the other Sites-suffixed fields.
    ''' </summary>
    Private SitesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private MySitesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ObservationSitesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AssetSitesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The plain Sections and Questions slots are not ChecklistSections or ChecklistQuestions.
    ''' </summary>
    Private SectionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private QuestionsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The plain Answer slot is separate from AnswerQuestion, mobileAnswer and AndroidAnswers.
    ''' </summary>
    Private AnswerOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SaveAnswerPhoto and SaveObservationPhoto are adjacent but unrelated fields.
    ''' </summary>
    Private SaveAnswerPhotoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SaveObservationPhotoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateEnrollmentFolder is separate from the Enroll slot.
    ''' </summary>
    Private CreateEnrollmentFolderOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ManageAsset and AssetManage use the same words in reversed order and are two independent
    ''' fields.
    ''' </summary>
    Private ManageAssetOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AssetManageOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ManageMembership and VerifyMembership are consecutive but separate slots.
    ''' </summary>
    Private ManageMembershipOperationCompleted As System.Threading.SendOrPostCallback
    
    Private VerifyMembershipOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' AssetIssue is one of the issue-named slots and shares nothing with AckIssue.
    ''' </summary>
    Private AssetIssueOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' RegisterEvent is another Register-prefixed slot, distinct from RegisterTask and
    ''' RegisterAlarm.
    ''' </summary>
    Private RegisterEventOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This begins a lower-case mobile-prefixed run. The mobileFetch and mobileExecuteCommand slots
    ''' further down are also separate fields, not part of this run.
    ''' </summary>
    Private mobileAnswerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private mobileAssessmentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private mobileGetUsersOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' mobileGetAssessments is not Assessments or AndroidAssessments, and each has its own event.
    ''' </summary>
    Private mobileGetAssessmentsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AssessmentsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ScheduleAssessment is singular and separate from the plural Assessments slot above.
    ''' </summary>
    Private ScheduleAssessmentOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SpecificSites is another independent Sites-suffixed slot.
    ''' </summary>
    Private SpecificSitesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private mobileGetAnswersOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' mobilePicture is distinct from SavePicture and IssuePicture further down.
    ''' </summary>
    Private mobilePictureOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This begins the EPM-prefixed run. The plain EPM slot and EPMIssues, EPMIssuesClear,
    ''' EPMIssueDiary and EPMSites are all separate fields.
    ''' </summary>
    Private EPMOperationCompleted As System.Threading.SendOrPostCallback
    
    Private EPMIssuesClearOperationCompleted As System.Threading.SendOrPostCallback
    
    Private EPMIssuesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' EPMIssueDiary uses the singular Issue, unlike EPMIssues two fields above, and must be
    ''' matched exactly.
    ''' </summary>
    Private EPMIssueDiaryOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' MaestroIssues is a separate issue-named slot.
    ''' </summary>
    Private MaestroIssuesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' AlarmTypes is independent of IncidentTypes and the other Types-suffixed slots.
    ''' </summary>
    Private AlarmTypesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Ack, AckIssue, AckNotice and AckAlarm are four distinct acknowledgement-named slots.
    ''' </summary>
    Private AckOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AckIssueOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Assess and AssessEx each own a field, following the plain and Ex pairing used elsewhere in
    ''' the block.
    ''' </summary>
    Private AssessOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AssessExOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' MySynapse is the My-prefixed counterpart of Synapses and is a separate field.
    ''' </summary>
    Private MySynapseOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' AlertsInVicinity is separate from GetAlert and GetAlerts.
    ''' </summary>
    Private AlertsInVicinityOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This is the plain CheckPlate slot, distinct from CheckPlateAsync above.
    ''' </summary>
    Private CheckPlateOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SignalBuffer is a stand-alone slot.
    ''' </summary>
    Private SignalBufferOperationCompleted As System.Threading.SendOrPostCallback
    
    Private IncidentTypesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private MeasurementValuesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The name keeps the spelling WebRevrensSelection, and matching code must use it exactly.
    ''' </summary>
    Private WebRevrensSelectionOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Synapses is the plural plain slot, distinct from SynapseName, SynapseSites and MySynapse.
    ''' </summary>
    Private SynapsesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' WifiLocation is one of the separate location-named slots.
    ''' </summary>
    Private WifiLocationOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' NotificationsClear is independent of ClearAlert and EPMIssuesClear.
    ''' </summary>
    Private NotificationsClearOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ManageScan is separate from ManageAsset, ManageFile and the other Manage-prefixed slots.
    ''' </summary>
    Private ManageScanOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This begins the Snitch-prefixed run. SnitchLive and SnitchSetLive in particular are
    ''' different fields.
    ''' </summary>
    Private SnitchLiveOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SnitchesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SnitchUpdateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SnitchSetLiveOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This begins the SSP-prefixed slots. They are interleaved with Manager-prefixed ones, and
    ''' SSPSiteID, SSPSiteStats, SSPDiagnostics and SSPStats come after EPMSites.
    ''' </summary>
    Private SSPAssetsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SSPSitesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This begins the Manager-prefixed run, which is distinct from the plain Managers slot
    ''' earlier.
    ''' </summary>
    Private ManagerReportsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ManagerDisciplinesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ManagerSitesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ManagerDataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private EPMSitesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SSPSiteID and SSPSiteStats are separate from SSPSites and SSPStats.
    ''' </summary>
    Private SSPSiteIDOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SSPSiteStatsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SSPDiagnosticsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SSPStatsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' TestMode and TestResults are separate from Tests and xTestDatabase.
    ''' </summary>
    Private TestModeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private TestResultsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Projects is a stand-alone slot.
    ''' </summary>
    Private ProjectsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Wanted and WantedEx each hold their own delegate reference.
    ''' </summary>
    Private WantedOperationCompleted As System.Threading.SendOrPostCallback
    
    Private WantedExOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' RegisterAlarm is distinct from the other Register-prefixed slots and from the alarm-named
    ''' ones.
    ''' </summary>
    Private RegisterAlarmOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' AssetClasses, Devices and Conditions are consecutive independent slots.
    ''' </summary>
    Private AssetClassesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DevicesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ConditionsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' License and CheckLicense are separate fields.
    ''' </summary>
    Private LicenseOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CheckLicenseOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SiloReport is the Silo-prefixed slot that sits outside the earlier Silo run.
    ''' </summary>
    Private SiloReportOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Login and LoginEx each own a slot, following the plain and Ex pairing.
    ''' </summary>
    Private LoginOperationCompleted As System.Threading.SendOrPostCallback
    
    Private LoginExOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ViewReport is independent of RenderReport and DeployReport.
    ''' </summary>
    Private ViewReportOperationCompleted As System.Threading.SendOrPostCallback
    
    Private xTestDatabaseOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' FetchRecords and mobileFetchRecords are different fields, distinguished only by the
    ''' lower-case prefix.
    ''' </summary>
    Private FetchRecordsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ExecuteCommand and ExecuteCommandSilo are separate slots.
    ''' </summary>
    Private ExecuteCommandOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ExecuteCommandSiloOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This begins a run of file-handling slots, from OpenFile through ManageFile. DropFile and
    ''' DropAssetFile later are separate fields.
    ''' </summary>
    Private OpenFileOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ManageDocumentVersion is unrelated at field level to MetaDocuments.
    ''' </summary>
    Private ManageDocumentVersionOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ExecuteAlgorithm shares only the Execute prefix with the command-named slots.
    ''' </summary>
    Private ExecuteAlgorithmOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateFileOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SavePhoto, SavePicture and SaveImage are three separate slots with similar names.
    ''' </summary>
    Private SavePhotoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SaveLogOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SaveHunt and SaveHuntEx follow the plain and Ex pairing and are independent of
    ''' HuntingRegister.
    ''' </summary>
    Private SaveHuntOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SaveHuntExOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SaveForAnalysis is a stand-alone slot in the Save-prefixed group.
    ''' </summary>
    Private SaveForAnalysisOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SaveFileOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ManageFileOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DeployReport is another report-named slot, separate from the rest.
    ''' </summary>
    Private DeployReportOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This begins a run of mobileFetch slots, broken by HostPosition. Each stays distinct from its
    ''' unprefixed counterpart, such as FetchRecords.
    ''' </summary>
    Private mobileFetchRecordsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private mobileFetchAssetOperationCompleted As System.Threading.SendOrPostCallback
    
    Private mobileFetchUsersOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' HostPosition sits between mobileFetch slots but belongs to the position-named group with
    ''' Position and AssetPosition.
    ''' </summary>
    Private HostPositionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private mobileFetchListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' IdentifyHost is separate from HostPosition.
    ''' </summary>
    Private IdentifyHostOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DropFile and DropAssetFile are distinct fields.
    ''' </summary>
    Private DropFileOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SavePictureOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' IssuePicture is independent of SavePicture and mobilePicture.
    ''' </summary>
    Private IssuePictureOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DropAssetFileOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' mobileExecuteCommand is the lower-case prefixed counterpart of ExecuteCommand and has its
    ''' own field.
    ''' </summary>
    Private mobileExecuteCommandOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SaveImageOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DownloadImage and SaveImage are separate slots.
    ''' </summary>
    Private DownloadImageOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CheckMessages and FetchMessages are distinct. The same Check and Fetch split applies to the
    ''' alarm slots below.
    ''' </summary>
    Private CheckMessagesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' AppState and AssetState are separate fields despite similar names.
    ''' </summary>
    Private AppStateOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CheckAlarms and CheckActiveAlarms each own a slot.
    ''' </summary>
    Private CheckAlarmsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CheckActiveAlarmsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' RomeoCoords and RomeoStatus are consecutive independent slots.
    ''' </summary>
    Private RomeoCoordsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private RomeoStatusOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' AckNotice and AckAlarm are separate from Ack and AckIssue.
    ''' </summary>
    Private AckNoticeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AckAlarmOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' FetchAlarms and FetchActiveAlarms form another plain and Active pair with separate fields.
    ''' </summary>
    Private FetchAlarmsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private FetchActiveAlarmsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private FetchMessagesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetLocationEx has no plain GetLocation slot in this block. Its event is
    ''' GetLocationExCompleted.
    ''' </summary>
    Private GetLocationExOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CurrentInfo, CurrentLongitude and CurrentLatitude are three separate slots. Longitude is
    ''' declared before Latitude.
    ''' </summary>
    Private CurrentInfoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CurrentLongitudeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CurrentLatitudeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SetCommand is another command-named slot, distinct from Command and ExecuteCommand.
    ''' </summary>
    Private SetCommandOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Utilised is a stand-alone slot.
    ''' </summary>
    Private UtilisedOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CalculateRoute and CalculateETA are separate fields, with other slots declared between them.
    ''' </summary>
    Private CalculateRouteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AssetStateOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ClosestSite and ClosestSiteEx follow the plain and Ex pairing.
    ''' </summary>
    Private ClosestSiteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ClosestSiteExOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This is the plain Panic slot, separate from PanicEx near the top of the block.
    ''' </summary>
    Private PanicOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Diligence is a stand-alone slot.
    ''' </summary>
    Private DiligenceOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CalculateETA is the last callback slot. A new operation is added here with a field of this
    ''' shape and an event named after it plus Completed.
    ''' </summary>
    Private CalculateETAOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This is the only private field here that is not a SendOrPostCallback. As a Boolean it starts
    ''' False for every new proxy instance, and it is tied to no single operation or event.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean
    
    '''<remarks/>
    Public Event VehicleBrandsCompleted As VehicleBrandsCompletedEventHandler
    
    '''<remarks/>
    Public Event VehicleTypesCompleted As VehicleTypesCompletedEventHandler
    
    '''<remarks/>
    Public Event VehicleColoursCompleted As VehicleColoursCompletedEventHandler
    
    '''<remarks/>
    Public Event GetBulletinsCompleted As GetBulletinsCompletedEventHandler
    
    '''<remarks/>
    Public Event RealtimeFindCompleted As RealtimeFindCompletedEventHandler
    
    '''<remarks/>
    Public Event ExportDarkNetCompleted As ExportDarkNetCompletedEventHandler
    
    '''<remarks/>
    Public Event CheckBulletinsCompleted As CheckBulletinsCompletedEventHandler
    
    '''<remarks/>
    Public Event CheckBulletinsExCompleted As CheckBulletinsExCompletedEventHandler
    
    '''<remarks/>
    Public Event GetAlertsCompleted As GetAlertsCompletedEventHandler
    
    '''<remarks/>
    Public Event ClearAlertCompleted As ClearAlertCompletedEventHandler
    
    '''<remarks/>
    Public Event BulletinCompleted As BulletinCompletedEventHandler
    
    '''<remarks/>
    Public Event PanicExCompleted As PanicExCompletedEventHandler
    
    '''<remarks/>
    Public Event RenderReportCompleted As RenderReportCompletedEventHandler
    
    '''<remarks/>
    Public Event RenderReportExCompleted As RenderReportExCompletedEventHandler
    
    '''<remarks/>
    Public Event SiloCallbackCompleted As SiloCallbackCompletedEventHandler
    
    '''<remarks/>
    Public Event SiloServiceRequestCompleted As SiloServiceRequestCompletedEventHandler
    
    '''<remarks/>
    Public Event SiloRoadsideCompleted As SiloRoadsideCompletedEventHandler
    
    '''<remarks/>
    Public Event SiloBuyCompleted As SiloBuyCompletedEventHandler
    
    '''<remarks/>
    Public Event SiloLocationCompleted As SiloLocationCompletedEventHandler
    
    '''<remarks/>
    Public Event SiloActionsCompleted As SiloActionsCompletedEventHandler
    
    '''<remarks/>
    Public Event SiloBuyOptionsCompleted As SiloBuyOptionsCompletedEventHandler
    
    '''<remarks/>
    Public Event CheckWorkCompleted As CheckWorkCompletedEventHandler
    
    '''<remarks/>
    Public Event CheckActiveWorkCompleted As CheckActiveWorkCompletedEventHandler
    
    '''<remarks/>
    Public Event GetDiaryCompleted As GetDiaryCompletedEventHandler
    
    '''<remarks/>
    Public Event GetWorkCompleted As GetWorkCompletedEventHandler
    
    '''<remarks/>
    Public Event CheckTasksCompleted As CheckTasksCompletedEventHandler
    
    '''<remarks/>
    Public Event EndTasksCompleted As EndTasksCompletedEventHandler
    
    '''<remarks/>
    Public Event WorkSaveDiaryCompleted As WorkSaveDiaryCompletedEventHandler
    
    '''<remarks/>
    Public Event WorkSaveOutcomeCompleted As WorkSaveOutcomeCompletedEventHandler
    
    '''<remarks/>
    Public Event SiteAlarmsCompleted As SiteAlarmsCompletedEventHandler
    
    '''<remarks/>
    Public Event AlarmSitesCompleted As AlarmSitesCompletedEventHandler
    
    '''<remarks/>
    Public Event GetAlertCompleted As GetAlertCompletedEventHandler
    
    '''<remarks/>
    Public Event CheckDataCompleted As CheckDataCompletedEventHandler
    
    '''<remarks/>
    Public Event ModulesCompleted As ModulesCompletedEventHandler
    
    '''<remarks/>
    Public Event LessonsCompleted As LessonsCompletedEventHandler
    
    '''<remarks/>
    Public Event TestsCompleted As TestsCompletedEventHandler
    
    '''<remarks/>
    Public Event InstructionsCompleted As InstructionsCompletedEventHandler
    
    '''<remarks/>
    Public Event ManagersCompleted As ManagersCompletedEventHandler
    
    '''<remarks/>
    Public Event MyTasksCompleted As MyTasksCompletedEventHandler
    
    '''<remarks/>
    Public Event TaskDetailsCompleted As TaskDetailsCompletedEventHandler
    
    '''<remarks/>
    Public Event ChecklistSectionsCompleted As ChecklistSectionsCompletedEventHandler
    
    '''<remarks/>
    Public Event MenuSectionsCompleted As MenuSectionsCompletedEventHandler
    
    '''<remarks/>
    Public Event DishesCompleted As DishesCompletedEventHandler
    
    '''<remarks/>
    Public Event ListOrdersCompleted As ListOrdersCompletedEventHandler
    
    '''<remarks/>
    Public Event ListStoresCompleted As ListStoresCompletedEventHandler
    
    '''<remarks/>
    Public Event OrderDishCompleted As OrderDishCompletedEventHandler
    
    '''<remarks/>
    Public Event ChecklistQuestionsCompleted As ChecklistQuestionsCompletedEventHandler
    
    '''<remarks/>
    Public Event StoreProximityCompleted As StoreProximityCompletedEventHandler
    
    '''<remarks/>
    Public Event AnswerQuestionCompleted As AnswerQuestionCompletedEventHandler
    
    '''<remarks/>
    Public Event AnswerPhotoCompleted As AnswerPhotoCompletedEventHandler
    
    '''<remarks/>
    Public Event GetRecipeCompleted As GetRecipeCompletedEventHandler
    
    '''<remarks/>
    Public Event ListObservationsCompleted As ListObservationsCompletedEventHandler
    
    '''<remarks/>
    Public Event GetIngredientsCompleted As GetIngredientsCompletedEventHandler
    
    '''<remarks/>
    Public Event GetInstructionsCompleted As GetInstructionsCompletedEventHandler
    
    '''<remarks/>
    Public Event DigitisePhotoCompleted As DigitisePhotoCompletedEventHandler
    
    '''<remarks/>
    Public Event DigitiseFileCompleted As DigitiseFileCompletedEventHandler
    
    '''<remarks/>
    Public Event SaveObservationCompleted As SaveObservationCompletedEventHandler
    
    '''<remarks/>
    Public Event ObservationPhotoCompleted As ObservationPhotoCompletedEventHandler
    
    '''<remarks/>
    Public Event RegisterTaskCompleted As RegisterTaskCompletedEventHandler
    
    '''<remarks/>
    Public Event FinishTaskExCompleted As FinishTaskExCompletedEventHandler
    
    '''<remarks/>
    Public Event FinishTaskCompleted As FinishTaskCompletedEventHandler
    
    '''<remarks/>
    Public Event TaskAdministrationCompleted As TaskAdministrationCompletedEventHandler
    
    '''<remarks/>
    Public Event CellCompleted As CellCompletedEventHandler
    
    '''<remarks/>
    Public Event PositionCompleted As PositionCompletedEventHandler
    
    '''<remarks/>
    Public Event AssetPositionCompleted As AssetPositionCompletedEventHandler
    
    '''<remarks/>
    Public Event SetMonitorCompleted As SetMonitorCompletedEventHandler
    
    '''<remarks/>
    Public Event QuickSiteCompleted As QuickSiteCompletedEventHandler
    
    '''<remarks/>
    Public Event SynapseNameCompleted As SynapseNameCompletedEventHandler
    
    '''<remarks/>
    Public Event SynapseSitesCompleted As SynapseSitesCompletedEventHandler
    
    '''<remarks/>
    Public Event QuickDevicesCompleted As QuickDevicesCompletedEventHandler
    
    '''<remarks/>
    Public Event ObservationCompleted As ObservationCompletedEventHandler
    
    '''<remarks/>
    Public Event ObservedPhotoCompleted As ObservedPhotoCompletedEventHandler
    
    '''<remarks/>
    Public Event JobcardSignatureCompleted As JobcardSignatureCompletedEventHandler
    
    '''<remarks/>
    Public Event RequestQuoteCompleted As RequestQuoteCompletedEventHandler
    
    '''<remarks/>
    Public Event CommandCompleted As CommandCompletedEventHandler
    
    '''<remarks/>
    Public Event TimesheetCompleted As TimesheetCompletedEventHandler
    
    '''<remarks/>
    Public Event ActiveIssuesCompleted As ActiveIssuesCompletedEventHandler
    
    '''<remarks/>
    Public Event SignoffIssuesCompleted As SignoffIssuesCompletedEventHandler
    
    '''<remarks/>
    Public Event TeamsCompleted As TeamsCompletedEventHandler
    
    '''<remarks/>
    Public Event JobcardsCompleted As JobcardsCompletedEventHandler
    
    '''<remarks/>
    Public Event ResolutionSymptomsCompleted As ResolutionSymptomsCompletedEventHandler
    
    '''<remarks/>
    Public Event PartTypesCompleted As PartTypesCompletedEventHandler
    
    '''<remarks/>
    Public Event AssetDetailsCompleted As AssetDetailsCompletedEventHandler
    
    '''<remarks/>
    Public Event SaveDiaryCompleted As SaveDiaryCompletedEventHandler
    
    '''<remarks/>
    Public Event SaveCommentCompleted As SaveCommentCompletedEventHandler
    
    '''<remarks/>
    Public Event RetrieveCommentCompleted As RetrieveCommentCompletedEventHandler
    
    '''<remarks/>
    Public Event PartStokSelectionsCompleted As PartStokSelectionsCompletedEventHandler
    
    '''<remarks/>
    Public Event PartStokSaveCompleted As PartStokSaveCompletedEventHandler
    
    '''<remarks/>
    Public Event PartSaveCompleted As PartSaveCompletedEventHandler
    
    '''<remarks/>
    Public Event RequestToCloseJobcardCompleted As RequestToCloseJobcardCompletedEventHandler
    
    '''<remarks/>
    Public Event AdviceCompleted As AdviceCompletedEventHandler
    
    '''<remarks/>
    Public Event AssetDetailsQrScanCompleted As AssetDetailsQrScanCompletedEventHandler
    
    '''<remarks/>
    Public Event JobcardPhotoAlocationCompleted As JobcardPhotoAlocationCompletedEventHandler
    
    '''<remarks/>
    Public Event ResolutionSaveCompleted As ResolutionSaveCompletedEventHandler
    
    '''<remarks/>
    Public Event ResolutionSolutionsCompleted As ResolutionSolutionsCompletedEventHandler
    
    '''<remarks/>
    Public Event MyJobcardsCompleted As MyJobcardsCompletedEventHandler
    
    '''<remarks/>
    Public Event ChecklistCompleted As ChecklistCompletedEventHandler
    
    '''<remarks/>
    Public Event EnrollCompleted As EnrollCompletedEventHandler
    
    '''<remarks/>
    Public Event HandheldLicenseCompleted As HandheldLicenseCompletedEventHandler
    
    '''<remarks/>
    Public Event HuntingRegisterCompleted As HuntingRegisterCompletedEventHandler
    
    '''<remarks/>
    Public Event MetaDocumentsCompleted As MetaDocumentsCompletedEventHandler
    
    '''<remarks/>
    Public Event LogActivityCompleted As LogActivityCompletedEventHandler
    
    '''<remarks/>
    Public Event SiteEPMNameCompleted As SiteEPMNameCompletedEventHandler
    
    '''<remarks/>
    Public Event CaptureTypesCompleted As CaptureTypesCompletedEventHandler
    
    '''<remarks/>
    Public Event EntityTypesCompleted As EntityTypesCompletedEventHandler
    
    '''<remarks/>
    Public Event CapturePointsCompleted As CapturePointsCompletedEventHandler
    
    '''<remarks/>
    Public Event CapturePointDetailsCompleted As CapturePointDetailsCompletedEventHandler
    
    '''<remarks/>
    Public Event CapturePersonCompleted As CapturePersonCompletedEventHandler
    
    '''<remarks/>
    Public Event CaptureCompleted As CaptureCompletedEventHandler
    
    '''<remarks/>
    Public Event CaptureAnswerCompleted As CaptureAnswerCompletedEventHandler
    
    '''<remarks/>
    Public Event AndroidSitesCompleted As AndroidSitesCompletedEventHandler
    
    '''<remarks/>
    Public Event AndroidPlantsCompleted As AndroidPlantsCompletedEventHandler
    
    '''<remarks/>
    Public Event AndroidObservationTypesCompleted As AndroidObservationTypesCompletedEventHandler
    
    '''<remarks/>
    Public Event AndroidObservationClassesCompleted As AndroidObservationClassesCompletedEventHandler
    
    '''<remarks/>
    Public Event AndroidAssessmentsCompleted As AndroidAssessmentsCompletedEventHandler
    
    '''<remarks/>
    Public Event AndroidUsersCompleted As AndroidUsersCompletedEventHandler
    
    '''<remarks/>
    Public Event AndroidPrivilegesCompleted As AndroidPrivilegesCompletedEventHandler
    
    '''<remarks/>
    Public Event AndroidLeaveCompleted As AndroidLeaveCompletedEventHandler
    
    '''<remarks/>
    Public Event AndroidPersonsCompleted As AndroidPersonsCompletedEventHandler
    
    '''<remarks/>
    Public Event AndroidAttendanceCompleted As AndroidAttendanceCompletedEventHandler
    
    '''<remarks/>
    Public Event AndroidObservationsCompleted As AndroidObservationsCompletedEventHandler
    
    '''<remarks/>
    Public Event AndroidLogsCompleted As AndroidLogsCompletedEventHandler
    
    '''<remarks/>
    Public Event AndroidLicenseCompleted As AndroidLicenseCompletedEventHandler
    
    '''<remarks/>
    Public Event AndroidCapturePointsCompleted As AndroidCapturePointsCompletedEventHandler
    
    '''<remarks/>
    Public Event AndroidJobcardsCompleted As AndroidJobcardsCompletedEventHandler
    
    '''<remarks/>
    Public Event AndroidJobcardsUpdateCompleted As AndroidJobcardsUpdateCompletedEventHandler
    
    '''<remarks/>
    Public Event AndroidWasteCompleted As AndroidWasteCompletedEventHandler
    
    '''<remarks/>
    Public Event AndroidCapturesCompleted As AndroidCapturesCompletedEventHandler
    
    '''<remarks/>
    Public Event AndroidCaptureDataCompleted As AndroidCaptureDataCompletedEventHandler
    
    '''<remarks/>
    Public Event AndroidStatsCompleted As AndroidStatsCompletedEventHandler
    
    '''<remarks/>
    Public Event AndroidSiteDiaryCompleted As AndroidSiteDiaryCompletedEventHandler
    
    '''<remarks/>
    Public Event AndroidAnswersCompleted As AndroidAnswersCompletedEventHandler
    
    '''<remarks/>
    Public Event AndroidAnswersPhotosCompleted As AndroidAnswersPhotosCompletedEventHandler
    
    '''<remarks/>
    Public Event CheckPlateAsyncCompleted As CheckPlateAsyncCompletedEventHandler
    
    '''<remarks/>
    Public Event TrapsCompleted As TrapsCompletedEventHandler
    
    '''<remarks/>
    Public Event RegisterPersonCompleted As RegisterPersonCompletedEventHandler
    
    '''<remarks/>
    Public Event RegisterPersonDoneCompleted As RegisterPersonDoneCompletedEventHandler
    
    '''<remarks/>
    Public Event DarkDatabaseCompleted As DarkDatabaseCompletedEventHandler
    
    '''<remarks/>
    Public Event ceoSubmitCompleted As ceoSubmitCompletedEventHandler
    
    '''<remarks/>
    Public Event idemCompleted As idemCompletedEventHandler
    
    '''<remarks/>
    Public Event SitesCompleted As SitesCompletedEventHandler
    
    '''<remarks/>
    Public Event MySitesCompleted As MySitesCompletedEventHandler
    
    '''<remarks/>
    Public Event ObservationSitesCompleted As ObservationSitesCompletedEventHandler
    
    '''<remarks/>
    Public Event AssetSitesCompleted As AssetSitesCompletedEventHandler
    
    '''<remarks/>
    Public Event SectionsCompleted As SectionsCompletedEventHandler
    
    '''<remarks/>
    Public Event QuestionsCompleted As QuestionsCompletedEventHandler
    
    '''<remarks/>
    Public Event AnswerCompleted As AnswerCompletedEventHandler
    
    '''<remarks/>
    Public Event SaveAnswerPhotoCompleted As SaveAnswerPhotoCompletedEventHandler
    
    '''<remarks/>
    Public Event SaveObservationPhotoCompleted As SaveObservationPhotoCompletedEventHandler
    
    '''<remarks/>
    Public Event CreateEnrollmentFolderCompleted As CreateEnrollmentFolderCompletedEventHandler
    
    '''<remarks/>
    Public Event ManageAssetCompleted As ManageAssetCompletedEventHandler
    
    '''<remarks/>
    Public Event AssetManageCompleted As AssetManageCompletedEventHandler
    
    '''<remarks/>
    Public Event ManageMembershipCompleted As ManageMembershipCompletedEventHandler
    
    '''<remarks/>
    Public Event VerifyMembershipCompleted As VerifyMembershipCompletedEventHandler
    
    '''<remarks/>
    Public Event AssetIssueCompleted As AssetIssueCompletedEventHandler
    
    '''<remarks/>
    Public Event RegisterEventCompleted As RegisterEventCompletedEventHandler
    
    '''<remarks/>
    Public Event mobileAnswerCompleted As mobileAnswerCompletedEventHandler
    
    '''<remarks/>
    Public Event mobileAssessmentCompleted As mobileAssessmentCompletedEventHandler
    
    '''<remarks/>
    Public Event mobileGetUsersCompleted As mobileGetUsersCompletedEventHandler
    
    '''<remarks/>
    Public Event mobileGetAssessmentsCompleted As mobileGetAssessmentsCompletedEventHandler
    
    '''<remarks/>
    Public Event AssessmentsCompleted As AssessmentsCompletedEventHandler
    
    '''<remarks/>
    Public Event ScheduleAssessmentCompleted As ScheduleAssessmentCompletedEventHandler
    
    '''<remarks/>
    Public Event SpecificSitesCompleted As SpecificSitesCompletedEventHandler
    
    '''<remarks/>
    Public Event mobileGetAnswersCompleted As mobileGetAnswersCompletedEventHandler
    
    '''<remarks/>
    Public Event mobilePictureCompleted As mobilePictureCompletedEventHandler
    
    '''<remarks/>
    Public Event EPMCompleted As EPMCompletedEventHandler
    
    '''<remarks/>
    Public Event EPMIssuesClearCompleted As EPMIssuesClearCompletedEventHandler
    
    '''<remarks/>
    Public Event EPMIssuesCompleted As EPMIssuesCompletedEventHandler
    
    '''<remarks/>
    Public Event EPMIssueDiaryCompleted As EPMIssueDiaryCompletedEventHandler
    
    '''<remarks/>
    Public Event MaestroIssuesCompleted As MaestroIssuesCompletedEventHandler
    
    '''<remarks/>
    Public Event AlarmTypesCompleted As AlarmTypesCompletedEventHandler
    
    '''<remarks/>
    Public Event AckCompleted As AckCompletedEventHandler
    
    '''<remarks/>
    Public Event AckIssueCompleted As AckIssueCompletedEventHandler
    
    '''<remarks/>
    Public Event AssessCompleted As AssessCompletedEventHandler
    
    '''<remarks/>
    Public Event AssessExCompleted As AssessExCompletedEventHandler
    
    '''<remarks/>
    Public Event MySynapseCompleted As MySynapseCompletedEventHandler
    
    '''<remarks/>
    Public Event AlertsInVicinityCompleted As AlertsInVicinityCompletedEventHandler
    
    '''<remarks/>
    Public Event CheckPlateCompleted As CheckPlateCompletedEventHandler
    
    '''<remarks/>
    Public Event SignalBufferCompleted As SignalBufferCompletedEventHandler
    
    '''<remarks/>
    Public Event IncidentTypesCompleted As IncidentTypesCompletedEventHandler
    
    '''<remarks/>
    Public Event MeasurementValuesCompleted As MeasurementValuesCompletedEventHandler
    
    '''<remarks/>
    Public Event WebRevrensSelectionCompleted As WebRevrensSelectionCompletedEventHandler
    
    '''<remarks/>
    Public Event SynapsesCompleted As SynapsesCompletedEventHandler
    
    '''<remarks/>
    Public Event WifiLocationCompleted As WifiLocationCompletedEventHandler
    
    '''<remarks/>
    Public Event NotificationsClearCompleted As NotificationsClearCompletedEventHandler
    
    '''<remarks/>
    Public Event ManageScanCompleted As ManageScanCompletedEventHandler
    
    '''<remarks/>
    Public Event SnitchLiveCompleted As SnitchLiveCompletedEventHandler
    
    '''<remarks/>
    Public Event SnitchesCompleted As SnitchesCompletedEventHandler
    
    '''<remarks/>
    Public Event SnitchUpdateCompleted As SnitchUpdateCompletedEventHandler
    
    '''<remarks/>
    Public Event SnitchSetLiveCompleted As SnitchSetLiveCompletedEventHandler
    
    '''<remarks/>
    Public Event SSPAssetsCompleted As SSPAssetsCompletedEventHandler
    
    '''<remarks/>
    Public Event SSPSitesCompleted As SSPSitesCompletedEventHandler
    
    '''<remarks/>
    Public Event ManagerReportsCompleted As ManagerReportsCompletedEventHandler
    
    '''<remarks/>
    Public Event ManagerDisciplinesCompleted As ManagerDisciplinesCompletedEventHandler
    
    '''<remarks/>
    Public Event ManagerSitesCompleted As ManagerSitesCompletedEventHandler
    
    '''<remarks/>
    Public Event ManagerDataCompleted As ManagerDataCompletedEventHandler
    
    '''<remarks/>
    Public Event EPMSitesCompleted As EPMSitesCompletedEventHandler
    
    '''<remarks/>
    Public Event SSPSiteIDCompleted As SSPSiteIDCompletedEventHandler
    
    '''<remarks/>
    Public Event SSPSiteStatsCompleted As SSPSiteStatsCompletedEventHandler
    
    '''<remarks/>
    Public Event SSPDiagnosticsCompleted As SSPDiagnosticsCompletedEventHandler
    
    '''<remarks/>
    Public Event SSPStatsCompleted As SSPStatsCompletedEventHandler
    
    '''<remarks/>
    Public Event TestModeCompleted As TestModeCompletedEventHandler
    
    '''<remarks/>
    Public Event TestResultsCompleted As TestResultsCompletedEventHandler
    
    '''<remarks/>
    Public Event ProjectsCompleted As ProjectsCompletedEventHandler
    
    '''<remarks/>
    Public Event WantedCompleted As WantedCompletedEventHandler
    
    '''<remarks/>
    Public Event WantedExCompleted As WantedExCompletedEventHandler
    
    '''<remarks/>
    Public Event RegisterAlarmCompleted As RegisterAlarmCompletedEventHandler
    
    '''<remarks/>
    Public Event AssetClassesCompleted As AssetClassesCompletedEventHandler
    
    '''<remarks/>
    Public Event DevicesCompleted As DevicesCompletedEventHandler
    
    '''<remarks/>
    Public Event ConditionsCompleted As ConditionsCompletedEventHandler
    
    '''<remarks/>
    Public Event LicenseCompleted As LicenseCompletedEventHandler
    
    '''<remarks/>
    Public Event CheckLicenseCompleted As CheckLicenseCompletedEventHandler
    
    '''<remarks/>
    Public Event SiloReportCompleted As SiloReportCompletedEventHandler
    
    '''<remarks/>
    Public Event LoginCompleted As LoginCompletedEventHandler
    
    '''<remarks/>
    Public Event LoginExCompleted As LoginExCompletedEventHandler
    
    '''<remarks/>
    Public Event ViewReportCompleted As ViewReportCompletedEventHandler
    
    '''<remarks/>
    Public Event xTestDatabaseCompleted As xTestDatabaseCompletedEventHandler
    
    '''<remarks/>
    Public Event FetchRecordsCompleted As FetchRecordsCompletedEventHandler
    
    '''<remarks/>
    Public Event ExecuteCommandCompleted As ExecuteCommandCompletedEventHandler
    
    '''<remarks/>
    Public Event ExecuteCommandSiloCompleted As ExecuteCommandSiloCompletedEventHandler
    
    '''<remarks/>
    Public Event OpenFileCompleted As OpenFileCompletedEventHandler
    
    '''<remarks/>
    Public Event ManageDocumentVersionCompleted As ManageDocumentVersionCompletedEventHandler
    
    '''<remarks/>
    Public Event ExecuteAlgorithmCompleted As ExecuteAlgorithmCompletedEventHandler
    
    '''<remarks/>
    Public Event UpdateFileCompleted As UpdateFileCompletedEventHandler
    
    '''<remarks/>
    Public Event SavePhotoCompleted As SavePhotoCompletedEventHandler
    
    '''<remarks/>
    Public Event SaveLogCompleted As SaveLogCompletedEventHandler
    
    '''<remarks/>
    Public Event SaveHuntCompleted As SaveHuntCompletedEventHandler
    
    '''<remarks/>
    Public Event SaveHuntExCompleted As SaveHuntExCompletedEventHandler
    
    '''<remarks/>
    Public Event SaveForAnalysisCompleted As SaveForAnalysisCompletedEventHandler
    
    '''<remarks/>
    Public Event SaveFileCompleted As SaveFileCompletedEventHandler
    
    '''<remarks/>
    Public Event ManageFileCompleted As ManageFileCompletedEventHandler
    
    '''<remarks/>
    Public Event DeployReportCompleted As DeployReportCompletedEventHandler
    
    '''<remarks/>
    Public Event mobileFetchRecordsCompleted As mobileFetchRecordsCompletedEventHandler
    
    '''<remarks/>
    Public Event mobileFetchAssetCompleted As mobileFetchAssetCompletedEventHandler
    
    '''<remarks/>
    Public Event mobileFetchUsersCompleted As mobileFetchUsersCompletedEventHandler
    
    '''<remarks/>
    Public Event HostPositionCompleted As HostPositionCompletedEventHandler
    
    '''<remarks/>
    Public Event mobileFetchListCompleted As mobileFetchListCompletedEventHandler
    
    '''<remarks/>
    Public Event IdentifyHostCompleted As IdentifyHostCompletedEventHandler
    
    '''<remarks/>
    Public Event DropFileCompleted As DropFileCompletedEventHandler
    
    '''<remarks/>
    Public Event SavePictureCompleted As SavePictureCompletedEventHandler
    
    '''<remarks/>
    Public Event IssuePictureCompleted As IssuePictureCompletedEventHandler
    
    '''<remarks/>
    Public Event DropAssetFileCompleted As DropAssetFileCompletedEventHandler
    
    '''<remarks/>
    Public Event mobileExecuteCommandCompleted As mobileExecuteCommandCompletedEventHandler
    
    '''<remarks/>
    Public Event SaveImageCompleted As SaveImageCompletedEventHandler
    
    '''<remarks/>
    Public Event DownloadImageCompleted As DownloadImageCompletedEventHandler
    
    '''<remarks/>
    Public Event CheckMessagesCompleted As CheckMessagesCompletedEventHandler
    
    '''<remarks/>
    Public Event AppStateCompleted As AppStateCompletedEventHandler
    
    '''<remarks/>
    Public Event CheckAlarmsCompleted As CheckAlarmsCompletedEventHandler
    
    '''<remarks/>
    Public Event CheckActiveAlarmsCompleted As CheckActiveAlarmsCompletedEventHandler
    
    '''<remarks/>
    Public Event RomeoCoordsCompleted As RomeoCoordsCompletedEventHandler
    
    '''<remarks/>
    Public Event RomeoStatusCompleted As RomeoStatusCompletedEventHandler
    
    '''<remarks/>
    Public Event AckNoticeCompleted As AckNoticeCompletedEventHandler
    
    '''<remarks/>
    Public Event AckAlarmCompleted As AckAlarmCompletedEventHandler
    
    '''<remarks/>
    Public Event FetchAlarmsCompleted As FetchAlarmsCompletedEventHandler
    
    '''<remarks/>
    Public Event FetchActiveAlarmsCompleted As FetchActiveAlarmsCompletedEventHandler
    
    '''<remarks/>
    Public Event FetchMessagesCompleted As FetchMessagesCompletedEventHandler
    
    '''<remarks/>
    Public Event GetLocationExCompleted As GetLocationExCompletedEventHandler
    
    '''<remarks/>
    Public Event CurrentInfoCompleted As CurrentInfoCompletedEventHandler
    
    '''<remarks/>
    Public Event CurrentLongitudeCompleted As CurrentLongitudeCompletedEventHandler
    
    '''<remarks/>
    Public Event CurrentLatitudeCompleted As CurrentLatitudeCompletedEventHandler
    
    '''<remarks/>
    Public Event SetCommandCompleted As SetCommandCompletedEventHandler
    
    '''<remarks/>
    Public Event UtilisedCompleted As UtilisedCompletedEventHandler
    
    '''<remarks/>
    Public Event CalculateRouteCompleted As CalculateRouteCompletedEventHandler
    
    '''<remarks/>
    Public Event AssetStateCompleted As AssetStateCompletedEventHandler
    
    '''<remarks/>
    Public Event ClosestSiteCompleted As ClosestSiteCompletedEventHandler
    
    '''<remarks/>
    Public Event ClosestSiteExCompleted As ClosestSiteExCompletedEventHandler
    
    '''<remarks/>
    Public Event PanicCompleted As PanicCompletedEventHandler
    
    '''<remarks/>
    Public Event DiligenceCompleted As DiligenceCompletedEventHandler
    
    '''<remarks/>
    Public Event CalculateETACompleted As CalculateETACompletedEventHandler
    
End Class
