' Declares the callback signatures for the completion notifications of an XML web service client,
' marked with the System.Web.Services tool attribute. Each delegate pairs the object raising the
' notification with its own operation-specific event-args type. Code waiting on a call attaches a
' handler of exactly that shape through AddHandler or Handles. The delegates share no state and
' need no call order. The numbered variants (2, 3) are independent types, not aliases of their
' unnumbered siblings. Option Strict Off relaxes conversion checking only within this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' The underscore continuations join both attributes to the declaration. EditorBrowsableState.Never
''' hides the type from completion lists in referencing projects, yet naming it in code still
''' compiles, so a chkFormInput handler type can be written out explicitly.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub chkFormInputCompletedEventHandler(ByVal sender As Object, ByVal e As chkFormInputCompletedEventArgs)

''' <summary>
''' Because the delegate is a Sub, a handler returns nothing to the raiser; whatever it needs
''' arrives through sender and e.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub ActivationKeyTableDataReadCompletedEventHandler(ByVal sender As Object, ByVal e As ActivationKeyTableDataReadCompletedEventArgs)

''' <summary>
''' Relaxed delegate conversion lets a handler omit both parameters or declare e As Object, so one
''' general method can serve this delegate and its Jyoken2 sibling. A method typed to one specific
''' args class cannot bind to the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub ActivationKeyTableDataReadWithJyokenCompletedEventHandler(ByVal sender As Object, ByVal e As ActivationKeyTableDataReadWithJyokenCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub ActivationKeyTableDataReadWithJyoken2CompletedEventHandler(ByVal sender As Object, ByVal e As ActivationKeyTableDataReadWithJyoken2CompletedEventArgs)

''' <summary>
''' Several handlers can be combined on one event of this type. They run in the order attached, and
''' an exception from one stops the rest and propagates to the raiser.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub ActivationKeyTableGetExpirationDateCompletedEventHandler(ByVal sender As Object, ByVal e As ActivationKeyTableGetExpirationDateCompletedEventArgs)

''' <summary>
''' Raised through RaiseEvent, an event of this type with no handlers does nothing. Invoking a field
''' of this delegate type directly while it is Nothing throws a NullReferenceException instead.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub ActivationLogTableDataReadWithJyokenCompletedEventHandler(ByVal sender As Object, ByVal e As ActivationLogTableDataReadWithJyokenCompletedEventArgs)

''' <summary>
''' sender is typed Object, so a handler must cast it before using the raiser's members. Option
''' Strict Off here does not carry over to handler files compiled with Option Strict On.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub ConnectCheckCompletedEventHandler(ByVal sender As Object, ByVal e As ConnectCheckCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub WebActiveCompletedEventHandler(ByVal sender As Object, ByVal e As WebActiveCompletedEventArgs)

''' <summary>
''' A delegate instance can also be built explicitly, for example New
''' WebRemoveCompletedEventHandler(AddressOf OnRemoved), and the method is checked against this
''' signature at that point.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub WebRemoveCompletedEventHandler(ByVal sender As Object, ByVal e As WebRemoveCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub WebActive2CompletedEventHandler(ByVal sender As Object, ByVal e As WebActive2CompletedEventArgs)

''' <summary>
''' Fifteen delegates run from here to RandomNumbering3: the five name stems ActivationKeyDataAdd,
''' GridFormat, Use_DataGridView, Numbering and RandomNumbering each appear in unnumbered, 2 and 3
''' forms. All fifteen are distinct types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub ActivationKeyDataAddCompletedEventHandler(ByVal sender As Object, ByVal e As ActivationKeyDataAddCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub ActivationKeyDataAdd2CompletedEventHandler(ByVal sender As Object, ByVal e As ActivationKeyDataAdd2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub ActivationKeyDataAdd3CompletedEventHandler(ByVal sender As Object, ByVal e As ActivationKeyDataAdd3CompletedEventArgs)

''' <summary>
''' A handler written for ActivationKeyDataAddCompletedEventArgs will not bind to the GridFormat
''' delegates unless its e parameter is declared as Object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub ActivationKeyDataAdd_GridFormatCompletedEventHandler(ByVal sender As Object, ByVal e As ActivationKeyDataAdd_GridFormatCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub ActivationKeyDataAdd_GridFormat2CompletedEventHandler(ByVal sender As Object, ByVal e As ActivationKeyDataAdd_GridFormat2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub ActivationKeyDataAdd_GridFormat3CompletedEventHandler(ByVal sender As Object, ByVal e As ActivationKeyDataAdd_GridFormat3CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub ActivationKeyDataAdd_Use_DataGridViewCompletedEventHandler(ByVal sender As Object, ByVal e As ActivationKeyDataAdd_Use_DataGridViewCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub ActivationKeyDataAdd_Use_DataGridView2CompletedEventHandler(ByVal sender As Object, ByVal e As ActivationKeyDataAdd_Use_DataGridView2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub ActivationKeyDataAdd_Use_DataGridView3CompletedEventHandler(ByVal sender As Object, ByVal e As ActivationKeyDataAdd_Use_DataGridView3CompletedEventArgs)

''' <summary>
''' A lambda can be attached instead of a named method, and its parameter types are inferred from
''' this signature. RemoveHandler given a second identical lambda does not detach the first, so keep
''' the delegate in a variable when removal is needed.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub ActivationKeyDataAdd_NumberingCompletedEventHandler(ByVal sender As Object, ByVal e As ActivationKeyDataAdd_NumberingCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub ActivationKeyDataAdd_Numbering2CompletedEventHandler(ByVal sender As Object, ByVal e As ActivationKeyDataAdd_Numbering2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub ActivationKeyDataAdd_Numbering3CompletedEventHandler(ByVal sender As Object, ByVal e As ActivationKeyDataAdd_Numbering3CompletedEventArgs)

''' <summary>
''' System.Delegate.Combine requires both operands to be this exact type. Combining it with a
''' RandomNumbering2 or RandomNumbering3 instance throws an ArgumentException at run time.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub ActivationKeyDataAdd_RandomNumberingCompletedEventHandler(ByVal sender As Object, ByVal e As ActivationKeyDataAdd_RandomNumberingCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub ActivationKeyDataAdd_RandomNumbering2CompletedEventHandler(ByVal sender As Object, ByVal e As ActivationKeyDataAdd_RandomNumbering2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub ActivationKeyDataAdd_RandomNumbering3CompletedEventHandler(ByVal sender As Object, ByVal e As ActivationKeyDataAdd_RandomNumbering3CompletedEventArgs)

''' <summary>
''' An event of this type holds a reference to each attached handler's target. That object stays
''' reachable until RemoveHandler detaches it or the raiser itself becomes unreachable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub ActivationLog_Put2CompletedEventHandler(ByVal sender As Object, ByVal e As ActivationLog_Put2CompletedEventArgs)

''' <summary>
''' When the handler is attached through Handles on a WithEvents field, reassigning that field moves
''' the handler from the old instance to the new one automatically.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub KakuninPasswor_CheckCompletedEventHandler(ByVal sender As Object, ByVal e As KakuninPasswor_CheckCompletedEventArgs)

''' <summary>
''' GetInvocationList returns the attached handlers as separate delegates. A caller can then invoke
''' each one and catch failures per handler, instead of losing the rest at the first exception.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub ActivationKeyDataInDataTable_DoubleCheckCompletedEventHandler(ByVal sender As Object, ByVal e As ActivationKeyDataInDataTable_DoubleCheckCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub GetFreeItem1To5ByProductIDAndSerialNoCompletedEventHandler(ByVal sender As Object, ByVal e As GetFreeItem1To5ByProductIDAndSerialNoCompletedEventArgs)

''' <summary>
''' ActivationKeyDataDelete, its _SelectedData form and the _AllData form further down are three
''' separate types. Code that must react to every delete completion therefore attaches to each of
''' them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub ActivationKeyDataDeleteCompletedEventHandler(ByVal sender As Object, ByVal e As ActivationKeyDataDeleteCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub ActivationKeyDataDelete_SelectedDataCompletedEventHandler(ByVal sender As Object, ByVal e As ActivationKeyDataDelete_SelectedDataCompletedEventArgs)

''' <summary>
''' Being Public at file level, outside any Namespace block, the delegate sits in the project's root
''' namespace and is visible to referencing assemblies.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub ActivationLog_RemoveCompletedEventHandler(ByVal sender As Object, ByVal e As ActivationLog_RemoveCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub ActivationKeyDataDelete_AllDataCompletedEventHandler(ByVal sender As Object, ByVal e As ActivationKeyDataDelete_AllDataCompletedEventArgs)

''' <summary>
''' PresenceCheckOfDatabase and PresenceCheckOfDataTable further down carry separate args types.
''' Attaching a handler typed for one to the other fails to compile.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub PresenceCheckOfDatabaseCompletedEventHandler(ByVal sender As Object, ByVal e As PresenceCheckOfDatabaseCompletedEventArgs)

''' <summary>
''' RaiseEvent calls each handler synchronously on the raising thread and returns only after all of
''' them finish, so a slow handler delays the raiser.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub AddSampleDataCompletedEventHandler(ByVal sender As Object, ByVal e As AddSampleDataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub CreateTableCompletedEventHandler(ByVal sender As Object, ByVal e As CreateTableCompletedEventArgs)

''' <summary>
''' ActivationDataTableDataReadWithJyoken is distinct from ActivationKeyTableDataReadWithJyoken near
''' the top, and their handlers are not interchangeable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub ActivationDataTableDataReadWithJyokenCompletedEventHandler(ByVal sender As Object, ByVal e As ActivationDataTableDataReadWithJyokenCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub KeyRecordCheckCompletedEventHandler(ByVal sender As Object, ByVal e As KeyRecordCheckCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub CheckLicenseOfKeyTableCompletedEventHandler(ByVal sender As Object, ByVal e As CheckLicenseOfKeyTableCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub WaiFileReadCompletedEventHandler(ByVal sender As Object, ByVal e As WaiFileReadCompletedEventArgs)

''' <summary>
''' GetExpirationDateFromKeyRecord is a separate type from ActivationKeyTableGetExpirationDate. Each
''' expiration-date completion has its own delegate and args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub GetExpirationDateFromKeyRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetExpirationDateFromKeyRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfoCompletedEventHandler(ByVal sender As Object, ByVal e As SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfoCompletedEventArgs)

''' <summary>
''' The 2 form repeats the shape of the search delegate above but not its type. An existing instance
''' of one cannot be reused for the other; create a new delegate with AddressOf instead.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfo2CompletedEventHandler(ByVal sender As Object, ByVal e As SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfo2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub PresenceCheckOfDataTableCompletedEventHandler(ByVal sender As Object, ByVal e As PresenceCheckOfDataTableCompletedEventArgs)

''' <summary>
''' Any reference to this delegate must use the name exactly as spelled here, Prodict included.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub GetProdictIDAndSerialNoByExternalLinkKeyCompletedEventHandler(ByVal sender As Object, ByVal e As GetProdictIDAndSerialNoByExternalLinkKeyCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub ActivationKeyChangeExpirationDateCompletedEventHandler(ByVal sender As Object, ByVal e As ActivationKeyChangeExpirationDateCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub DataRecordCheckCompletedEventHandler(ByVal sender As Object, ByVal e As DataRecordCheckCompletedEventArgs)

''' <summary>
''' CheckKeyData2 is declared before CheckKeyData, and that order has no effect in VB: the two
''' remain independent types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub CheckKeyData2CompletedEventHandler(ByVal sender As Object, ByVal e As CheckKeyData2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub CheckKeyDataCompletedEventHandler(ByVal sender As Object, ByVal e As CheckKeyDataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub EURegistryInfoAndDBInfoCheckCompletedEventHandler(ByVal sender As Object, ByVal e As EURegistryInfoAndDBInfoCheckCompletedEventArgs)

''' <summary>
''' Like every delegate in this file, this is a two-parameter Sub. Adding or reordering its
''' parameters would break each handler attached to events of this type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Delegate Sub Crash_KaijoCompletedEventHandler(ByVal sender As Object, ByVal e As Crash_KaijoCompletedEventArgs)
