Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="ServiceSoap", [Namespace]:="http://tempuri.org/")>  _
Partial Public Class Service
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Each of these fields holds the SendOrPostCallback for one remote operation. A field of
    ''' this delegate type is Nothing until something assigns it.
    ''' </summary>
    Private WebActiveOperationCompleted As System.Threading.SendOrPostCallback
    
    Private WebActive2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private WebRemoveOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ActivationLog_Put2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private ActivationKeyTableDataReadOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ActivationKeyTableDataReadWithJyokenOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ActivationKeyTableDataReadWithJyoken2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private ActivationDataTableDataReadWithJyokenOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ActivationLogTableDataReadWithJyokenOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CheckKeyDataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CheckKeyData2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private KeyRecordCheckOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DataRecordCheckOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ActivationKeyDataAddOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ActivationKeyDataAdd2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private ActivationKeyDataAdd3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private ActivationKeyDataDeleteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ActivationLog_RemoveOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Crash_KaijoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CheckLicenseOfKeyTableOperationCompleted As System.Threading.SendOrPostCallback
    
    Private KakuninPasswor_CheckOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ActivationKeyDataAdd_Use_DataGridViewOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ActivationKeyDataAdd_Use_DataGridView2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private ActivationKeyDataAdd_Use_DataGridView3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private ActivationKeyDataAdd_NumberingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ActivationKeyDataAdd_Numbering2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private ActivationKeyDataAdd_Numbering3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private ActivationKeyDataAdd_GridFormatOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ActivationKeyDataAdd_GridFormat2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private ActivationKeyDataAdd_GridFormat3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private ActivationKeyDataDelete_AllDataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateTableOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddSampleDataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ActivationKeyDataDelete_SelectedDataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private chkFormInputOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ConnectCheckOperationCompleted As System.Threading.SendOrPostCallback
    
    Private PresenceCheckOfDatabaseOperationCompleted As System.Threading.SendOrPostCallback
    
    Private PresenceCheckOfDataTableOperationCompleted As System.Threading.SendOrPostCallback
    
    Private WaiFileReadOperationCompleted As System.Threading.SendOrPostCallback
    
    Private EURegistryInfoAndDBInfoCheckOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ActivationKeyDataAdd_RandomNumberingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ActivationKeyDataAdd_RandomNumbering2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private ActivationKeyDataAdd_RandomNumbering3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private ActivationKeyDataInDataTable_DoubleCheckOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfo2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetExpirationDateFromKeyRecordOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ActivationKeyTableGetExpirationDateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ActivationKeyChangeExpirationDateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetProdictIDAndSerialNoByExternalLinkKeyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetFreeItem1To5ByProductIDAndSerialNoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This is False only while default credentials are on because the constructor found a
    ''' local address and nobody has assigned them since. In every other state it is True, and
    ''' Url changes do not touch credentials.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Sub New()
        ' The base constructor must run first, so the shadowing Url setter below finds the base
        ' address still holding its initial value. If that value is Nothing,
        ' IsLocalFileSystemWebService returns False for the old address, and this first assignment
        ' cannot switch credentials off. That leaves the credential choice to the If block that
        ' follows.
        MyBase.New
        ' The address is read from application settings each time an instance is built, so a
        ' changed setting takes effect only for new instances. The assignment goes through the
        ' shadowing Url setter while useDefaultCredentialsSetExplicitly still holds its
        ' default of False.
        Me.Url = My.MySettings.Default.Gartavan_NR_localhost_Service
        ' The test runs against the address just assigned, so the credential decision follows
        ' the configured setting rather than any address the base class started with.
        If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
            ' Because this goes through the shadowing setter, it writes True to the base property
            ' and also raises useDefaultCredentialsSetExplicitly. That is why the next statement
            ' has to lower the flag again. The branch is reached only for an address whose host is
            ' localhost and whose port is 1024 or higher.
            Me.UseDefaultCredentials = true
            ' This must come after the assignment above, because that assignment goes through
            ' the shadowing setter, which sets the flag to True. Putting the flag back to
            ' False records that credentials were turned on only because of a local address.
            ' That lets the Url setter turn them off if the address later moves away from the
            ' local file system.
            Me.useDefaultCredentialsSetExplicitly = false
        Else
            ' For a non-local address, credentials keep whatever the base class holds. The
            ' flag is marked True, so no later Url change on this instance will switch
            ' credentials off.
            Me.useDefaultCredentialsSetExplicitly = true
        End If
    End Sub
    
    ''' <summary>
    ''' Shadows hides the base property only when the instance is used through this type. Code
    ''' that holds it as SoapHttpClientProtocol sets the base Url directly and skips the
    ''' credential handling in this setter.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Shadows Property Url() As String
        Get
            ' The getter always reads the base value. A change made through a
            ' SoapHttpClientProtocol reference, which skips this property's setter, is still seen
            ' here and by every Invoke call that follows.
            Return MyBase.Url
        End Get
        Set
            ' Credentials are switched off here only when all three conditions hold: the
            ' current address is local, useDefaultCredentialsSetExplicitly is still False, and
            ' the new address is not local. A value the caller assigned through
            ' UseDefaultCredentials is never overwritten by an address change.
            If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                        AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                        AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                ' This writes the base property directly. Going through the shadowing
                ' UseDefaultCredentials setter would set useDefaultCredentialsSetExplicitly to
                ' True, and later address changes would then leave credentials alone.
                MyBase.UseDefaultCredentials = false
            End If
            ' The base address is replaced only after the check, because the check reads the
            ' old address from MyBase.Url. Assigning first would compare the new address with
            ' itself, and the local-to-remote switch would never be seen.
            MyBase.Url = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like Url, this shadows the base member. An assignment made through a base-class
    ''' reference does not set useDefaultCredentialsSetExplicitly, so a later Url change through
    ''' this type can still switch credentials off.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Shadows Property UseDefaultCredentials() As Boolean
        Get
            ' The getter reads the base value directly. An assignment made through a base-class
            ' reference shows up here even though it never raised the flag, so this value alone
            ' does not tell whether the Url setter may still switch credentials off.
            Return MyBase.UseDefaultCredentials
        End Get
        Set
            ' The base value is stored before the flag is raised, so a read during this setter
            ' already returns the new value.
            MyBase.UseDefaultCredentials = value
            ' Any assignment counts as the caller's choice, including False or the value
            ' already held. From then on the Url setter leaves credentials untouched.
            Me.useDefaultCredentialsSetExplicitly = true
        End Set
    End Property
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event WebActiveCompleted As WebActiveCompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event WebActive2Completed As WebActive2CompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event WebRemoveCompleted As WebRemoveCompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event ActivationLog_Put2Completed As ActivationLog_Put2CompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event ActivationKeyTableDataReadCompleted As ActivationKeyTableDataReadCompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event ActivationKeyTableDataReadWithJyokenCompleted As ActivationKeyTableDataReadWithJyokenCompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event ActivationKeyTableDataReadWithJyoken2Completed As ActivationKeyTableDataReadWithJyoken2CompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event ActivationDataTableDataReadWithJyokenCompleted As ActivationDataTableDataReadWithJyokenCompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event ActivationLogTableDataReadWithJyokenCompleted As ActivationLogTableDataReadWithJyokenCompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event CheckKeyDataCompleted As CheckKeyDataCompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event CheckKeyData2Completed As CheckKeyData2CompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event KeyRecordCheckCompleted As KeyRecordCheckCompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event DataRecordCheckCompleted As DataRecordCheckCompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event ActivationKeyDataAddCompleted As ActivationKeyDataAddCompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event ActivationKeyDataAdd2Completed As ActivationKeyDataAdd2CompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event ActivationKeyDataAdd3Completed As ActivationKeyDataAdd3CompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event ActivationKeyDataDeleteCompleted As ActivationKeyDataDeleteCompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event ActivationLog_RemoveCompleted As ActivationLog_RemoveCompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event Crash_KaijoCompleted As Crash_KaijoCompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event CheckLicenseOfKeyTableCompleted As CheckLicenseOfKeyTableCompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event KakuninPasswor_CheckCompleted As KakuninPasswor_CheckCompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event ActivationKeyDataAdd_Use_DataGridViewCompleted As ActivationKeyDataAdd_Use_DataGridViewCompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event ActivationKeyDataAdd_Use_DataGridView2Completed As ActivationKeyDataAdd_Use_DataGridView2CompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event ActivationKeyDataAdd_Use_DataGridView3Completed As ActivationKeyDataAdd_Use_DataGridView3CompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event ActivationKeyDataAdd_NumberingCompleted As ActivationKeyDataAdd_NumberingCompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event ActivationKeyDataAdd_Numbering2Completed As ActivationKeyDataAdd_Numbering2CompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event ActivationKeyDataAdd_Numbering3Completed As ActivationKeyDataAdd_Numbering3CompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event ActivationKeyDataAdd_GridFormatCompleted As ActivationKeyDataAdd_GridFormatCompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event ActivationKeyDataAdd_GridFormat2Completed As ActivationKeyDataAdd_GridFormat2CompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event ActivationKeyDataAdd_GridFormat3Completed As ActivationKeyDataAdd_GridFormat3CompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event ActivationKeyDataDelete_AllDataCompleted As ActivationKeyDataDelete_AllDataCompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event CreateTableCompleted As CreateTableCompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event AddSampleDataCompleted As AddSampleDataCompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event ActivationKeyDataDelete_SelectedDataCompleted As ActivationKeyDataDelete_SelectedDataCompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event chkFormInputCompleted As chkFormInputCompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event ConnectCheckCompleted As ConnectCheckCompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event PresenceCheckOfDatabaseCompleted As PresenceCheckOfDatabaseCompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event PresenceCheckOfDataTableCompleted As PresenceCheckOfDataTableCompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event WaiFileReadCompleted As WaiFileReadCompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event EURegistryInfoAndDBInfoCheckCompleted As EURegistryInfoAndDBInfoCheckCompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event ActivationKeyDataAdd_RandomNumberingCompleted As ActivationKeyDataAdd_RandomNumberingCompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event ActivationKeyDataAdd_RandomNumbering2Completed As ActivationKeyDataAdd_RandomNumbering2CompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event ActivationKeyDataAdd_RandomNumbering3Completed As ActivationKeyDataAdd_RandomNumbering3CompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event ActivationKeyDataInDataTable_DoubleCheckCompleted As ActivationKeyDataInDataTable_DoubleCheckCompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfoCompleted As SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfoCompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfo2Completed As SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfo2CompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event GetExpirationDateFromKeyRecordCompleted As GetExpirationDateFromKeyRecordCompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event ActivationKeyTableGetExpirationDateCompleted As ActivationKeyTableGetExpirationDateCompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event ActivationKeyChangeExpirationDateCompleted As ActivationKeyChangeExpirationDateCompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event GetProdictIDAndSerialNoByExternalLinkKeyCompleted As GetProdictIDAndSerialNoByExternalLinkKeyCompletedEventHandler
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Event GetFreeItem1To5ByProductIDAndSerialNoCompleted As GetFreeItem1To5ByProductIDAndSerialNoCompletedEventHandler
    
    ''' <summary>
    ''' Every operation below has this same attribute form: the first argument is the SOAPAction
    ''' sent with the request, and both namespaces must match what the service expects. Literal use
    ''' with Wrapped style puts one element named after the operation in the body, with one child
    ''' per parameter in declaration order. ByRef parameters travel both ways, and ByVal parameters
    ''' only go out. Renaming a parameter or reordering the argument arrays changes the message and
    ''' breaks the call.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WebActive", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function WebActive(ByVal p_ProductID As String, ByVal p_SerialNo As String, ByVal p_MACAdd As String, ByVal p_CPUInfo As String, ByRef ErrMsg As String) As Integer
        ' Invoke blocks the calling thread until the response arrives. It serialises the array by
        ' position against the method's parameters, so the current value of ErrMsg is sent as
        ' well, because the parameter is ByRef. A SOAP fault comes back as a SoapException and a
        ' transport failure as a WebException, and in either case ErrMsg is left as the caller
        ' passed it.
        Dim results() As Object = Me.Invoke("WebActive", New Object() {p_ProductID, p_SerialNo, p_MACAdd, p_CPUInfo, ErrMsg})
        ' The results array holds the return value at index 0, followed by each ByRef parameter in
        ' declaration order; ByVal parameters get no slot. For WebActive the four ByVal strings
        ' are dropped, which leaves two slots: 0 for the Integer and 1 for ErrMsg.
        ErrMsg = CType(results(1),String)
        ' Under Option Strict Off, CType turns a Nothing slot into 0 for Integer, so an empty
        ' return element would come back as 0 rather than throwing. ErrMsg has already been
        ' written by the time this returns.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Here ErrMsg is ByVal, because the service's reply cannot be written back into the caller's
    ''' variable. The returned message is reachable only through the event arguments raised later.
    ''' The method returns as soon as the request is queued.
    ''' </summary>
    Public Sub WebActiveAsync(ByVal p_ProductID As String, ByVal p_SerialNo As String, ByVal p_MACAdd As String, ByVal p_CPUInfo As String, ByVal ErrMsg As String, ByVal userState As Object)
        ' The delegate is created on the first asynchronous call and stored, so later calls on the
        ' same instance pass the same delegate object to InvokeAsync.
        If (Me.WebActiveOperationCompleted Is Nothing) Then
            Me.WebActiveOperationCompleted = AddressOf Me.OnWebActiveOperationCompleted
        End If
        ' InvokeAsync captures the synchronisation context that is current on the calling thread
        ' and posts the completion back through it. When called from a UI thread, the completion
        ' handler runs on that thread. userState travels with the call, is handed back in the
        ' event arguments, and is also the value CancelAsync uses to pick this call.
        Me.InvokeAsync("WebActive", New Object() {p_ProductID, p_SerialNo, p_MACAdd, p_CPUInfo, ErrMsg}, Me.WebActiveOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This runs once for each finished WebActiveAsync call, whether the call succeeded, failed or
    ''' was cancelled. arg is the completion object built by the base class.
    ''' </summary>
    Private Sub OnWebActiveOperationCompleted(ByVal arg As Object)
        ' WebActiveCompletedEvent is the hidden backing field Visual Basic creates for the
        ' WebActiveCompleted event. It is Nothing while no handler is attached, and in that case
        ' the result, including any error, is discarded without notice.
        If (Not (Me.WebActiveCompletedEvent) Is Nothing) Then
            ' The cast cannot meet another type here, because InvokeAsync only delivers
            ' InvokeCompletedEventArgs to this callback.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array is passed along unchanged, with index 0 as the return value
            ' and index 1 as ErrMsg, together with Error, Cancelled and the caller's userState.
            ' Any typed reading of those slots happens in the event-args class.
            RaiseEvent WebActiveCompleted(Me, New WebActiveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same parameter list and result layout as WebActive. Only the SOAPAction and the operation
    ''' name differ, so the server tells the two apart by that action string alone.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WebActive2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function WebActive2(ByVal p_ProductID As String, ByVal p_SerialNo As String, ByVal p_MACAdd As String, ByVal p_CPUInfo As String, ByRef ErrMsg As String) As Integer
        ' The operation name string has to match the method name the serialiser knows for this
        ' proxy method. A typo here fails at call time, not at compile time.
        Dim results() As Object = Me.Invoke("WebActive2", New Object() {p_ProductID, p_SerialNo, p_MACAdd, p_CPUInfo, ErrMsg})
        ' Slot 1 is ErrMsg, exactly as for WebActive, because the four identifying strings are
        ' ByVal and take no result slot.
        ErrMsg = CType(results(1),String)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' The caller's ErrMsg value is still sent in the request, but any reply from the service for
    ''' it reaches the caller only through WebActive2Completed.
    ''' </summary>
    Public Sub WebActive2Async(ByVal p_ProductID As String, ByVal p_SerialNo As String, ByVal p_MACAdd As String, ByVal p_CPUInfo As String, ByVal ErrMsg As String, ByVal userState As Object)
        If (Me.WebActive2OperationCompleted Is Nothing) Then
            Me.WebActive2OperationCompleted = AddressOf Me.OnWebActive2OperationCompleted
        End If
        ' Each asynchronous call starts its own request. If two overlapping calls share one
        ' handler, they can be told apart only by the userState each was given.
        Me.InvokeAsync("WebActive2", New Object() {p_ProductID, p_SerialNo, p_MACAdd, p_CPUInfo, ErrMsg}, Me.WebActive2OperationCompleted, userState)
    End Sub
    
    Private Sub OnWebActive2OperationCompleted(ByVal arg As Object)
        ' With no handler attached to WebActive2Completed, the finished call leaves no trace; a
        ' failure is not rethrown anywhere.
        If (Not (Me.WebActive2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The completion data is forwarded unchanged, so a handler must check Error and
            ' Cancelled before it reads any result slot.
            RaiseEvent WebActive2Completed(Me, New WebActive2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' WebRemove uses the same four identifying strings as WebActive and the same in/out ErrMsg, so
    ''' both build their requests in the same order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WebRemove", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function WebRemove(ByVal p_ProductID As String, ByVal p_SerialNo As String, ByVal p_MACAdd As String, ByVal p_CPUInfo As String, ByRef ErrMsg As String) As Integer
        ' The argument order must follow the parameter order of the signature, because Invoke
        ' matches values to parameters by position, not by name.
        Dim results() As Object = Me.Invoke("WebRemove", New Object() {p_ProductID, p_SerialNo, p_MACAdd, p_CPUInfo, ErrMsg})
        ' The result layout is the same as for WebActive: slot 0 holds the Integer status and slot
        ' 1 the message.
        ErrMsg = CType(results(1),String)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' This does not wait for the service. The Integer status is available only in
    ''' WebRemoveCompleted, through the Results array at index 0.
    ''' </summary>
    Public Sub WebRemoveAsync(ByVal p_ProductID As String, ByVal p_SerialNo As String, ByVal p_MACAdd As String, ByVal p_CPUInfo As String, ByVal ErrMsg As String, ByVal userState As Object)
        If (Me.WebRemoveOperationCompleted Is Nothing) Then
            Me.WebRemoveOperationCompleted = AddressOf Me.OnWebRemoveOperationCompleted
        End If
        ' The array sent here has the same shape as the one the synchronous WebRemove builds, so
        ' both paths produce the same request body.
        Me.InvokeAsync("WebRemove", New Object() {p_ProductID, p_SerialNo, p_MACAdd, p_CPUInfo, ErrMsg}, Me.WebRemoveOperationCompleted, userState)
    End Sub
    
    Private Sub OnWebRemoveOperationCompleted(ByVal arg As Object)
        ' This test stops the event from firing when nobody subscribed, and it also means an
        ' exception raised by the call is never surfaced.
        If (Not (Me.WebRemoveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The sender passed to handlers is this proxy instance, so one handler can serve
            ' several instances and still tell them apart.
            RaiseEvent WebRemoveCompleted(Me, New WebRemoveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation sends only ErrMsg. Its wrapped request element therefore has a single child,
    ''' which carries the caller's current message value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivationLog_Put2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivationLog_Put2(ByRef ErrMsg As String) As Integer
        ' With one ByRef parameter and nothing else, the request array has length one, and the
        ' response array has two slots.
        Dim results() As Object = Me.Invoke("ActivationLog_Put2", New Object() {ErrMsg})
        ' If the service leaves the message empty, CType passes the Nothing slot through as
        ' Nothing for String, and the caller's variable is overwritten with it.
        ErrMsg = CType(results(1),String)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' ErrMsg is sent as given and the reply arrives only through ActivationLog_Put2Completed. A
    ''' caller that needs the message back must read it from Results at index 1.
    ''' </summary>
    Public Sub ActivationLog_Put2Async(ByVal ErrMsg As String, ByVal userState As Object)
        If (Me.ActivationLog_Put2OperationCompleted Is Nothing) Then
            Me.ActivationLog_Put2OperationCompleted = AddressOf Me.OnActivationLog_Put2OperationCompleted
        End If
        ' Repeated calls reuse the delegate stored in ActivationLog_Put2OperationCompleted, and
        ' each call still gets its own asynchronous operation keyed by userState.
        Me.InvokeAsync("ActivationLog_Put2", New Object() {ErrMsg}, Me.ActivationLog_Put2OperationCompleted, userState)
    End Sub
    
    Private Sub OnActivationLog_Put2OperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivationLog_Put2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results keeps the same index layout as the synchronous path: 0 for the Integer and 1
            ' for ErrMsg.
            RaiseEvent ActivationLog_Put2Completed(Me, New ActivationLog_Put2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The reply carries a DataSet, which the XML serialiser rebuilds from the response body before
    ''' Invoke returns.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivationKeyTableDataRead", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivationKeyTableDataRead(ByRef ErrMsg As String) As System.Data.DataSet
        ' The only value sent is ErrMsg. No filter or key is passed, so any choice of which rows
        ' to return rests with the service.
        Dim results() As Object = Me.Invoke("ActivationKeyTableDataRead", New Object() {ErrMsg})
        ErrMsg = CType(results(1),String)
        ' The cast succeeds for a DataSet or for Nothing. A response without a DataSet element
        ' therefore hands the caller Nothing, and callers must test for it before reading Tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' The DataSet is delivered later in the event arguments at Results index 0, not through a
    ''' return value.
    ''' </summary>
    Public Sub ActivationKeyTableDataReadAsync(ByVal ErrMsg As String, ByVal userState As Object)
        If (Me.ActivationKeyTableDataReadOperationCompleted Is Nothing) Then
            Me.ActivationKeyTableDataReadOperationCompleted = AddressOf Me.OnActivationKeyTableDataReadOperationCompleted
        End If
        ' Large DataSet replies are read off the calling thread. Only the completion callback
        ' returns to the captured context.
        Me.InvokeAsync("ActivationKeyTableDataRead", New Object() {ErrMsg}, Me.ActivationKeyTableDataReadOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivationKeyTableDataReadOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivationKeyTableDataReadCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the raw Results array, so the DataSet sits at index 0 and the
            ' message at index 1 until the event-args class converts them.
            RaiseEvent ActivationKeyTableDataReadCompleted(Me, New ActivationKeyTableDataReadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' p_Jyoken is a ByVal string sent as the first child of the request. ErrMsg follows it and is
    ''' returned in the response.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivationKeyTableDataReadWithJyoken", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivationKeyTableDataReadWithJyoken(ByVal p_Jyoken As String, ByRef ErrMsg As String) As System.Data.DataSet
        ' The order is p_Jyoken then ErrMsg. Swapping them would send the message text in place of
        ' p_Jyoken.
        Dim results() As Object = Me.Invoke("ActivationKeyTableDataReadWithJyoken", New Object() {p_Jyoken, ErrMsg})
        ' Only ErrMsg comes back, at slot 1, because p_Jyoken is ByVal and gets no result slot.
        ErrMsg = CType(results(1),String)
        ' As with ActivationKeyTableDataRead, Nothing passes through the cast, so an empty reply
        ' gives the caller no DataSet rather than an empty one.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' The same two values are sent as in the synchronous form. The returned DataSet and message
    ''' are read from the completion event.
    ''' </summary>
    Public Sub ActivationKeyTableDataReadWithJyokenAsync(ByVal p_Jyoken As String, ByVal ErrMsg As String, ByVal userState As Object)
        If (Me.ActivationKeyTableDataReadWithJyokenOperationCompleted Is Nothing) Then
            Me.ActivationKeyTableDataReadWithJyokenOperationCompleted = AddressOf Me.OnActivationKeyTableDataReadWithJyokenOperationCompleted
        End If
        ' The p_Jyoken value is copied into the request array when the call starts, so changing
        ' the caller's variable afterwards does not affect the request.
        Me.InvokeAsync("ActivationKeyTableDataReadWithJyoken", New Object() {p_Jyoken, ErrMsg}, Me.ActivationKeyTableDataReadWithJyokenOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivationKeyTableDataReadWithJyokenOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivationKeyTableDataReadWithJyokenCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The DataSet is at Results index 0 and ErrMsg at index 1, as in the synchronous
            ' method.
            RaiseEvent ActivationKeyTableDataReadWithJyokenCompleted(Me, New ActivationKeyTableDataReadWithJyokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This has the same signature as ActivationKeyTableDataReadWithJyoken; only the SOAPAction and
    ''' operation name separate the two on the wire.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivationKeyTableDataReadWithJyoken2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivationKeyTableDataReadWithJyoken2(ByVal p_Jyoken As String, ByRef ErrMsg As String) As System.Data.DataSet
        ' Two values go out, p_Jyoken and then ErrMsg, exactly as in the first WithJyoken variant.
        Dim results() As Object = Me.Invoke("ActivationKeyTableDataReadWithJyoken2", New Object() {p_Jyoken, ErrMsg})
        ErrMsg = CType(results(1),String)
        ' The same Nothing pass-through applies, so callers should not assume a DataSet is
        ' present.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Sub ActivationKeyTableDataReadWithJyoken2Async(ByVal p_Jyoken As String, ByVal ErrMsg As String, ByVal userState As Object)
        If (Me.ActivationKeyTableDataReadWithJyoken2OperationCompleted Is Nothing) Then
            Me.ActivationKeyTableDataReadWithJyoken2OperationCompleted = AddressOf Me.OnActivationKeyTableDataReadWithJyoken2OperationCompleted
        End If
        ' The stored delegate is specific to this variant. Completions of the first WithJyoken
        ' variant go to a different handler and event.
        Me.InvokeAsync("ActivationKeyTableDataReadWithJyoken2", New Object() {p_Jyoken, ErrMsg}, Me.ActivationKeyTableDataReadWithJyoken2OperationCompleted, userState)
    End Sub
    
    Private Sub OnActivationKeyTableDataReadWithJyoken2OperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivationKeyTableDataReadWithJyoken2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event raised here is distinct from the first variant's event, so a handler
            ' attached to one never sees completions of the other.
            RaiseEvent ActivationKeyTableDataReadWithJyoken2Completed(Me, New ActivationKeyTableDataReadWithJyoken2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same shape as the ActivationKeyTable WithJyoken calls, with p_Jyoken in and a DataSet out,
    ''' but under its own SOAPAction, so the server routes it to a separate operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivationDataTableDataReadWithJyoken", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivationDataTableDataReadWithJyoken(ByVal p_Jyoken As String, ByRef ErrMsg As String) As System.Data.DataSet
        ' p_Jyoken is sent as given, so any formatting it must follow is set by the service, not
        ' checked on this side.
        Dim results() As Object = Me.Invoke("ActivationDataTableDataReadWithJyoken", New Object() {p_Jyoken, ErrMsg})
        ErrMsg = CType(results(1),String)
        ' Slot 0 holds the DataSet or Nothing; nothing here checks how many tables or rows it
        ' holds.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Sub ActivationDataTableDataReadWithJyokenAsync(ByVal p_Jyoken As String, ByVal ErrMsg As String, ByVal userState As Object)
        If (Me.ActivationDataTableDataReadWithJyokenOperationCompleted Is Nothing) Then
            Me.ActivationDataTableDataReadWithJyokenOperationCompleted = AddressOf Me.OnActivationDataTableDataReadWithJyokenOperationCompleted
        End If
        ' The same two-value request is built as in the synchronous form, and the reply is
        ' delivered through ActivationDataTableDataReadWithJyokenCompleted.
        Me.InvokeAsync("ActivationDataTableDataReadWithJyoken", New Object() {p_Jyoken, ErrMsg}, Me.ActivationDataTableDataReadWithJyokenOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivationDataTableDataReadWithJyokenOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivationDataTableDataReadWithJyokenCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Completion data is forwarded untouched; the DataSet remains untyped inside Results
            ' until the event-args class reads it.
            RaiseEvent ActivationDataTableDataReadWithJyokenCompleted(Me, New ActivationDataTableDataReadWithJyokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The last of the p_Jyoken read operations. The request and response have the same layout as
    ''' the three WithJyoken reads above.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivationLogTableDataReadWithJyoken", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivationLogTableDataReadWithJyoken(ByVal p_Jyoken As String, ByRef ErrMsg As String) As System.Data.DataSet
        ' p_Jyoken first, ErrMsg second; the server reads them by element name, and the serialiser
        ' writes them in this order.
        Dim results() As Object = Me.Invoke("ActivationLogTableDataReadWithJyoken", New Object() {p_Jyoken, ErrMsg})
        ErrMsg = CType(results(1),String)
        ' A Nothing DataSet is returned as is, so callers binding the result to a view need to
        ' handle it.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Sub ActivationLogTableDataReadWithJyokenAsync(ByVal p_Jyoken As String, ByVal ErrMsg As String, ByVal userState As Object)
        If (Me.ActivationLogTableDataReadWithJyokenOperationCompleted Is Nothing) Then
            Me.ActivationLogTableDataReadWithJyokenOperationCompleted = AddressOf Me.OnActivationLogTableDataReadWithJyokenOperationCompleted
        End If
        ' Each call's userState must be kept by the caller if it wants to cancel this read later
        ' through CancelAsync.
        Me.InvokeAsync("ActivationLogTableDataReadWithJyoken", New Object() {p_Jyoken, ErrMsg}, Me.ActivationLogTableDataReadWithJyokenOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivationLogTableDataReadWithJyokenOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivationLogTableDataReadWithJyokenCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A failed read still raises this event, with Error set, but only if a handler is
            ' attached.
            RaiseEvent ActivationLogTableDataReadWithJyokenCompleted(Me, New ActivationLogTableDataReadWithJyokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The first of several Integer-returning operations whose only parameter is ErrMsg. Their
    ''' requests differ only in the SOAPAction and the operation element name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckKeyData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CheckKeyData(ByRef ErrMsg As String) As Integer
        ' No input other than ErrMsg is sent, so any state the result depends on is held by the
        ' service.
        Dim results() As Object = Me.Invoke("CheckKeyData", New Object() {ErrMsg})
        ErrMsg = CType(results(1),String)
        ' A missing return element converts to 0 under Option Strict Off, so 0 cannot be told
        ' apart from an absent value by this code alone.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' The returned Integer is reached only through Results index 0 in CheckKeyDataCompleted.
    ''' </summary>
    Public Sub CheckKeyDataAsync(ByVal ErrMsg As String, ByVal userState As Object)
        If (Me.CheckKeyDataOperationCompleted Is Nothing) Then
            Me.CheckKeyDataOperationCompleted = AddressOf Me.OnCheckKeyDataOperationCompleted
        End If
        ' The stored delegate is passed on every call. InvokeAsync ties it to one asynchronous
        ' operation per call.
        Me.InvokeAsync("CheckKeyData", New Object() {ErrMsg}, Me.CheckKeyDataOperationCompleted, userState)
    End Sub
    
    Private Sub OnCheckKeyDataOperationCompleted(ByVal arg As Object)
        If (Not (Me.CheckKeyDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are forwarded together with Results, so a handler can tell a
            ' cancelled call from a completed one.
            RaiseEvent CheckKeyDataCompleted(Me, New CheckKeyDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This has the same layout as CheckKeyData: ErrMsg in and out, Integer back, and its own
    ''' SOAPAction.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckKeyData2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CheckKeyData2(ByRef ErrMsg As String) As Integer
        ' The request is identical to CheckKeyData's apart from the operation element name.
        Dim results() As Object = Me.Invoke("CheckKeyData2", New Object() {ErrMsg})
        ErrMsg = CType(results(1),String)
        ' The Integer result is converted the same way, with Nothing becoming 0.
        Return CType(results(0),Integer)
    End Function
    
    Public Sub CheckKeyData2Async(ByVal ErrMsg As String, ByVal userState As Object)
        If (Me.CheckKeyData2OperationCompleted Is Nothing) Then
            Me.CheckKeyData2OperationCompleted = AddressOf Me.OnCheckKeyData2OperationCompleted
        End If
        ' Repeated calls share the one stored delegate, created the first time this method ran.
        Me.InvokeAsync("CheckKeyData2", New Object() {ErrMsg}, Me.CheckKeyData2OperationCompleted, userState)
    End Sub
    
    Private Sub OnCheckKeyData2OperationCompleted(ByVal arg As Object)
        If (Not (Me.CheckKeyData2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' With no handler attached, completions of this operation are discarded.
            RaiseEvent CheckKeyData2Completed(Me, New CheckKeyData2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Another ErrMsg-only operation returning an Integer; only the SOAPAction distinguishes it
    ''' from the others.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/KeyRecordCheck", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function KeyRecordCheck(ByRef ErrMsg As String) As Integer
        ' A single-element request carrying the caller's ErrMsg.
        Dim results() As Object = Me.Invoke("KeyRecordCheck", New Object() {ErrMsg})
        ErrMsg = CType(results(1),String)
        ' The status comes from slot 0, with the same Nothing-to-0 rule.
        Return CType(results(0),Integer)
    End Function
    
    Public Sub KeyRecordCheckAsync(ByVal ErrMsg As String, ByVal userState As Object)
        If (Me.KeyRecordCheckOperationCompleted Is Nothing) Then
            Me.KeyRecordCheckOperationCompleted = AddressOf Me.OnKeyRecordCheckOperationCompleted
        End If
        ' The request is built the same way as in the synchronous method, with ErrMsg as the only
        ' element.
        Me.InvokeAsync("KeyRecordCheck", New Object() {ErrMsg}, Me.KeyRecordCheckOperationCompleted, userState)
    End Sub
    
    Private Sub OnKeyRecordCheckOperationCompleted(ByVal arg As Object)
        If (Not (Me.KeyRecordCheckCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Completion is forwarded with the raw Results array, status at 0 and message at 1.
            RaiseEvent KeyRecordCheckCompleted(Me, New KeyRecordCheckCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This has the same request and response shape as KeyRecordCheck, under a separate SOAPAction.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DataRecordCheck", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DataRecordCheck(ByRef ErrMsg As String) As Integer
        ' Only ErrMsg is sent, so the service decides which records the result refers to.
        Dim results() As Object = Me.Invoke("DataRecordCheck", New Object() {ErrMsg})
        ErrMsg = CType(results(1),String)
        ' Slot 0 carries the Integer status.
        Return CType(results(0),Integer)
    End Function
    
    Public Sub DataRecordCheckAsync(ByVal ErrMsg As String, ByVal userState As Object)
        If (Me.DataRecordCheckOperationCompleted Is Nothing) Then
            Me.DataRecordCheckOperationCompleted = AddressOf Me.OnDataRecordCheckOperationCompleted
        End If
        ' ErrMsg is sent as passed. Results from the service arrive through
        ' DataRecordCheckCompleted.
        Me.InvokeAsync("DataRecordCheck", New Object() {ErrMsg}, Me.DataRecordCheckOperationCompleted, userState)
    End Sub
    
    Private Sub OnDataRecordCheckOperationCompleted(ByVal arg As Object)
        If (Not (Me.DataRecordCheckCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A handler must read Error first, because Results may not hold usable values when the
            ' call failed.
            RaiseEvent DataRecordCheckCompleted(Me, New DataRecordCheckCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ActivationKeyDataAdd and its numbered variants below each send only ErrMsg and return an
    ''' Integer. The caller supplies no record data, so what gets added rests entirely with the
    ''' service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivationKeyDataAdd", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivationKeyDataAdd(ByRef ErrMsg As String) As Integer
        ' A one-element request. A second call with the same ErrMsg sends the same request, and
        ' nothing on this side stops it from being repeated.
        Dim results() As Object = Me.Invoke("ActivationKeyDataAdd", New Object() {ErrMsg})
        ErrMsg = CType(results(1),String)
        ' The Integer status is read from slot 0 after ErrMsg has been updated from slot 1.
        Return CType(results(0),Integer)
    End Function
    
    Public Sub ActivationKeyDataAddAsync(ByVal ErrMsg As String, ByVal userState As Object)
        If (Me.ActivationKeyDataAddOperationCompleted Is Nothing) Then
            Me.ActivationKeyDataAddOperationCompleted = AddressOf Me.OnActivationKeyDataAddOperationCompleted
        End If
        ' The request matches the synchronous form. Completion is reported through
        ' ActivationKeyDataAddCompleted.
        Me.InvokeAsync("ActivationKeyDataAdd", New Object() {ErrMsg}, Me.ActivationKeyDataAddOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivationKeyDataAddOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivationKeyDataAddCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The forwarded values let a handler read the status at Results index 0 once it has
            ' checked Error.
            RaiseEvent ActivationKeyDataAddCompleted(Me, New ActivationKeyDataAddCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same layout as ActivationKeyDataAdd, under a separate SOAPAction.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivationKeyDataAdd2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivationKeyDataAdd2(ByRef ErrMsg As String) As Integer
        ' A one-element request, as for the first variant.
        Dim results() As Object = Me.Invoke("ActivationKeyDataAdd2", New Object() {ErrMsg})
        ErrMsg = CType(results(1),String)
        ' Status from slot 0, with Nothing becoming 0.
        Return CType(results(0),Integer)
    End Function
    
    Public Sub ActivationKeyDataAdd2Async(ByVal ErrMsg As String, ByVal userState As Object)
        If (Me.ActivationKeyDataAdd2OperationCompleted Is Nothing) Then
            Me.ActivationKeyDataAdd2OperationCompleted = AddressOf Me.OnActivationKeyDataAdd2OperationCompleted
        End If
        ' The delegate stored for this variant is separate from the first variant's, so each
        ' raises its own event.
        Me.InvokeAsync("ActivationKeyDataAdd2", New Object() {ErrMsg}, Me.ActivationKeyDataAdd2OperationCompleted, userState)
    End Sub
    
    Private Sub OnActivationKeyDataAdd2OperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivationKeyDataAdd2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only handlers of ActivationKeyDataAdd2Completed see this completion.
            RaiseEvent ActivationKeyDataAdd2Completed(Me, New ActivationKeyDataAdd2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The third variant keeps the same ErrMsg-only request and Integer reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivationKeyDataAdd3", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivationKeyDataAdd3(ByRef ErrMsg As String) As Integer
        ' The single-element request carries the caller's current ErrMsg.
        Dim results() As Object = Me.Invoke("ActivationKeyDataAdd3", New Object() {ErrMsg})
        ErrMsg = CType(results(1),String)
        ' Slot 0 carries the Integer result.
        Return CType(results(0),Integer)
    End Function
    
    Public Sub ActivationKeyDataAdd3Async(ByVal ErrMsg As String, ByVal userState As Object)
        If (Me.ActivationKeyDataAdd3OperationCompleted Is Nothing) Then
            Me.ActivationKeyDataAdd3OperationCompleted = AddressOf Me.OnActivationKeyDataAdd3OperationCompleted
        End If
        ' The request is queued without waiting, and the result arrives through
        ' ActivationKeyDataAdd3Completed.
        Me.InvokeAsync("ActivationKeyDataAdd3", New Object() {ErrMsg}, Me.ActivationKeyDataAdd3OperationCompleted, userState)
    End Sub
    
    Private Sub OnActivationKeyDataAdd3OperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivationKeyDataAdd3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and userState are forwarded together with the raw results.
            RaiseEvent ActivationKeyDataAdd3Completed(Me, New ActivationKeyDataAdd3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' p_ProductID and p_SerialNo are ByVal, so they are sent but not returned. ErrMsg is the only
    ''' value the reply writes back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivationKeyDataDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivationKeyDataDelete(ByVal p_ProductID As String, ByVal p_SerialNo As String, ByRef ErrMsg As String) As Integer
        ' The order is p_ProductID, p_SerialNo, ErrMsg. Exchanging the first two would make the
        ' service receive the serial number as the product ID.
        Dim results() As Object = Me.Invoke("ActivationKeyDataDelete", New Object() {p_ProductID, p_SerialNo, ErrMsg})
        ErrMsg = CType(results(1),String)
        ' The result layout is two slots, the status at 0 and ErrMsg at 1, because the two
        ' identifiers take no slot.
        Return CType(results(0),Integer)
    End Function
    
    Public Sub ActivationKeyDataDeleteAsync(ByVal p_ProductID As String, ByVal p_SerialNo As String, ByVal ErrMsg As String, ByVal userState As Object)
        If (Me.ActivationKeyDataDeleteOperationCompleted Is Nothing) Then
            Me.ActivationKeyDataDeleteOperationCompleted = AddressOf Me.OnActivationKeyDataDeleteOperationCompleted
        End If
        ' The two identifying strings are copied into the request array when the call starts.
        Me.InvokeAsync("ActivationKeyDataDelete", New Object() {p_ProductID, p_SerialNo, ErrMsg}, Me.ActivationKeyDataDeleteOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivationKeyDataDeleteOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivationKeyDataDeleteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The completion carries no copy of p_ProductID or p_SerialNo, so a handler that needs
            ' them must put them in userState.
            RaiseEvent ActivationKeyDataDeleteCompleted(Me, New ActivationKeyDataDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This sends only ErrMsg and returns an Integer, like the other single-parameter operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivationLog_Remove", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivationLog_Remove(ByRef ErrMsg As String) As Integer
        ' A one-element request; nothing in it selects which entries are affected.
        Dim results() As Object = Me.Invoke("ActivationLog_Remove", New Object() {ErrMsg})
        ErrMsg = CType(results(1),String)
        ' Status from slot 0.
        Return CType(results(0),Integer)
    End Function
    
    Public Sub ActivationLog_RemoveAsync(ByVal ErrMsg As String, ByVal userState As Object)
        If (Me.ActivationLog_RemoveOperationCompleted Is Nothing) Then
            Me.ActivationLog_RemoveOperationCompleted = AddressOf Me.OnActivationLog_RemoveOperationCompleted
        End If
        ' The reply reaches the caller only through ActivationLog_RemoveCompleted.
        Me.InvokeAsync("ActivationLog_Remove", New Object() {ErrMsg}, Me.ActivationLog_RemoveOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivationLog_RemoveOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivationLog_RemoveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' With no handler attached, this completion, including its status, is discarded.
            RaiseEvent ActivationLog_RemoveCompleted(Me, New ActivationLog_RemoveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This has the same ErrMsg-only request and Integer reply as the operations above, under its
    ''' own SOAPAction.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Crash_Kaijo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Crash_Kaijo(ByRef ErrMsg As String) As Integer
        ' A single-element request carrying the caller's ErrMsg.
        Dim results() As Object = Me.Invoke("Crash_Kaijo", New Object() {ErrMsg})
        ErrMsg = CType(results(1),String)
        ' Slot 0 carries the Integer status.
        Return CType(results(0),Integer)
    End Function
    
    Public Sub Crash_KaijoAsync(ByVal ErrMsg As String, ByVal userState As Object)
        If (Me.Crash_KaijoOperationCompleted Is Nothing) Then
            Me.Crash_KaijoOperationCompleted = AddressOf Me.OnCrash_KaijoOperationCompleted
        End If
        ' The stored delegate routes completion to OnCrash_KaijoOperationCompleted.
        Me.InvokeAsync("Crash_Kaijo", New Object() {ErrMsg}, Me.Crash_KaijoOperationCompleted, userState)
    End Sub
    
    Private Sub OnCrash_KaijoOperationCompleted(ByVal arg As Object)
        If (Not (Me.Crash_KaijoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array is forwarded, status at index 0 and message at index 1.
            RaiseEvent Crash_KaijoCompleted(Me, New Crash_KaijoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Another ErrMsg-only operation returning an Integer status.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckLicenseOfKeyTable", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CheckLicenseOfKeyTable(ByRef ErrMsg As String) As Integer
        ' Only ErrMsg is sent.
        Dim results() As Object = Me.Invoke("CheckLicenseOfKeyTable", New Object() {ErrMsg})
        ErrMsg = CType(results(1),String)
        ' A Nothing return slot converts to 0.
        Return CType(results(0),Integer)
    End Function
    
    Public Sub CheckLicenseOfKeyTableAsync(ByVal ErrMsg As String, ByVal userState As Object)
        If (Me.CheckLicenseOfKeyTableOperationCompleted Is Nothing) Then
            Me.CheckLicenseOfKeyTableOperationCompleted = AddressOf Me.OnCheckLicenseOfKeyTableOperationCompleted
        End If
        ' The request is built exactly as in the synchronous form.
        Me.InvokeAsync("CheckLicenseOfKeyTable", New Object() {ErrMsg}, Me.CheckLicenseOfKeyTableOperationCompleted, userState)
    End Sub
    
    Private Sub OnCheckLicenseOfKeyTableOperationCompleted(ByVal arg As Object)
        If (Not (Me.CheckLicenseOfKeyTableCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A handler must check Error before reading Results.
            RaiseEvent CheckLicenseOfKeyTableCompleted(Me, New CheckLicenseOfKeyTableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This is the only operation in this class with no ByRef parameter. The password string is
    ''' sent and nothing is written back to the caller.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/KakuninPasswor_Check", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function KakuninPasswor_Check(ByVal p_KakuninPassword As String) As Integer
        ' The request has one element, p_KakuninPassword, so the response array holds only the
        ' return value.
        Dim results() As Object = Me.Invoke("KakuninPasswor_Check", New Object() {p_KakuninPassword})
        ' Slot 0 is the whole reply; there is no message slot to read.
        Return CType(results(0),Integer)
    End Function
    
    Public Sub KakuninPasswor_CheckAsync(ByVal p_KakuninPassword As String, ByVal userState As Object)
        If (Me.KakuninPasswor_CheckOperationCompleted Is Nothing) Then
            Me.KakuninPasswor_CheckOperationCompleted = AddressOf Me.OnKakuninPasswor_CheckOperationCompleted
        End If
        ' userState is the only way a handler can link this completion to the request it belongs
        ' to, because the password is not echoed back.
        Me.InvokeAsync("KakuninPasswor_Check", New Object() {p_KakuninPassword}, Me.KakuninPasswor_CheckOperationCompleted, userState)
    End Sub
    
    Private Sub OnKakuninPasswor_CheckOperationCompleted(ByVal arg As Object)
        If (Not (Me.KakuninPasswor_CheckCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results holds a single slot here, and that should be kept in mind when reading it in
            ' a handler.
            RaiseEvent KakuninPasswor_CheckCompleted(Me, New KakuninPasswor_CheckCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The Use_DataGridView variants also send only ErrMsg. Any grid data they act on is not part
    ''' of this request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivationKeyDataAdd_Use_DataGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivationKeyDataAdd_Use_DataGridView(ByRef ErrMsg As String) As Integer
        ' A one-element request, the same as the other ErrMsg-only operations.
        Dim results() As Object = Me.Invoke("ActivationKeyDataAdd_Use_DataGridView", New Object() {ErrMsg})
        ErrMsg = CType(results(1),String)
        ' Slot 0 carries the Integer status.
        Return CType(results(0),Integer)
    End Function
    
    Public Sub ActivationKeyDataAdd_Use_DataGridViewAsync(ByVal ErrMsg As String, ByVal userState As Object)
        If (Me.ActivationKeyDataAdd_Use_DataGridViewOperationCompleted Is Nothing) Then
            Me.ActivationKeyDataAdd_Use_DataGridViewOperationCompleted = AddressOf Me.OnActivationKeyDataAdd_Use_DataGridViewOperationCompleted
        End If
        ' Completion goes to the handler created for this variant on its first asynchronous call.
        Me.InvokeAsync("ActivationKeyDataAdd_Use_DataGridView", New Object() {ErrMsg}, Me.ActivationKeyDataAdd_Use_DataGridViewOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivationKeyDataAdd_Use_DataGridViewOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivationKeyDataAdd_Use_DataGridViewCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' This is raised only for ActivationKeyDataAdd_Use_DataGridViewCompleted subscribers.
            RaiseEvent ActivationKeyDataAdd_Use_DataGridViewCompleted(Me, New ActivationKeyDataAdd_Use_DataGridViewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Second Use_DataGridView variant, with the same request and reply layout as the first.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivationKeyDataAdd_Use_DataGridView2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivationKeyDataAdd_Use_DataGridView2(ByRef ErrMsg As String) As Integer
        ' A one-element request under this variant's operation name.
        Dim results() As Object = Me.Invoke("ActivationKeyDataAdd_Use_DataGridView2", New Object() {ErrMsg})
        ErrMsg = CType(results(1),String)
        ' Status from slot 0.
        Return CType(results(0),Integer)
    End Function
    
    Public Sub ActivationKeyDataAdd_Use_DataGridView2Async(ByVal ErrMsg As String, ByVal userState As Object)
        If (Me.ActivationKeyDataAdd_Use_DataGridView2OperationCompleted Is Nothing) Then
            Me.ActivationKeyDataAdd_Use_DataGridView2OperationCompleted = AddressOf Me.OnActivationKeyDataAdd_Use_DataGridView2OperationCompleted
        End If
        ' The request matches the synchronous form, and the result comes through the event.
        Me.InvokeAsync("ActivationKeyDataAdd_Use_DataGridView2", New Object() {ErrMsg}, Me.ActivationKeyDataAdd_Use_DataGridView2OperationCompleted, userState)
    End Sub
    
    Private Sub OnActivationKeyDataAdd_Use_DataGridView2OperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivationKeyDataAdd_Use_DataGridView2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and userState are forwarded unchanged.
            RaiseEvent ActivationKeyDataAdd_Use_DataGridView2Completed(Me, New ActivationKeyDataAdd_Use_DataGridView2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Third Use_DataGridView variant, same layout again.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivationKeyDataAdd_Use_DataGridView3", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivationKeyDataAdd_Use_DataGridView3(ByRef ErrMsg As String) As Integer
        ' A single-element request carrying ErrMsg.
        Dim results() As Object = Me.Invoke("ActivationKeyDataAdd_Use_DataGridView3", New Object() {ErrMsg})
        ErrMsg = CType(results(1),String)
        ' Slot 0 carries the Integer result.
        Return CType(results(0),Integer)
    End Function
    
    Public Sub ActivationKeyDataAdd_Use_DataGridView3Async(ByVal ErrMsg As String, ByVal userState As Object)
        If (Me.ActivationKeyDataAdd_Use_DataGridView3OperationCompleted Is Nothing) Then
            Me.ActivationKeyDataAdd_Use_DataGridView3OperationCompleted = AddressOf Me.OnActivationKeyDataAdd_Use_DataGridView3OperationCompleted
        End If
        ' The delegate stored for this variant keeps its completions apart from the other two.
        Me.InvokeAsync("ActivationKeyDataAdd_Use_DataGridView3", New Object() {ErrMsg}, Me.ActivationKeyDataAdd_Use_DataGridView3OperationCompleted, userState)
    End Sub
    
    Private Sub OnActivationKeyDataAdd_Use_DataGridView3OperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivationKeyDataAdd_Use_DataGridView3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' With no handler attached, the completion is discarded.
            RaiseEvent ActivationKeyDataAdd_Use_DataGridView3Completed(Me, New ActivationKeyDataAdd_Use_DataGridView3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The first Numbering variant sends only ErrMsg and returns an Integer, like the Add
    ''' operations above.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivationKeyDataAdd_Numbering", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivationKeyDataAdd_Numbering(ByRef ErrMsg As String) As Integer
        ' A one-element request.
        Dim results() As Object = Me.Invoke("ActivationKeyDataAdd_Numbering", New Object() {ErrMsg})
        ErrMsg = CType(results(1),String)
        ' Status from slot 0, with Nothing becoming 0.
        Return CType(results(0),Integer)
    End Function
    
    Public Sub ActivationKeyDataAdd_NumberingAsync(ByVal ErrMsg As String, ByVal userState As Object)
        If (Me.ActivationKeyDataAdd_NumberingOperationCompleted Is Nothing) Then
            Me.ActivationKeyDataAdd_NumberingOperationCompleted = AddressOf Me.OnActivationKeyDataAdd_NumberingOperationCompleted
        End If
        ' The request is built the same way as in the synchronous method.
        Me.InvokeAsync("ActivationKeyDataAdd_Numbering", New Object() {ErrMsg}, Me.ActivationKeyDataAdd_NumberingOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivationKeyDataAdd_NumberingOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivationKeyDataAdd_NumberingCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results carries the status at index 0 and the message at index 1.
            RaiseEvent ActivationKeyDataAdd_NumberingCompleted(Me, New ActivationKeyDataAdd_NumberingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Second Numbering variant, with the same layout as the first.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivationKeyDataAdd_Numbering2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivationKeyDataAdd_Numbering2(ByRef ErrMsg As String) As Integer
        ' A single-element request under this variant's operation name.
        Dim results() As Object = Me.Invoke("ActivationKeyDataAdd_Numbering2", New Object() {ErrMsg})
        ErrMsg = CType(results(1),String)
        ' Slot 0 carries the Integer status.
        Return CType(results(0),Integer)
    End Function
    
    Public Sub ActivationKeyDataAdd_Numbering2Async(ByVal ErrMsg As String, ByVal userState As Object)
        If (Me.ActivationKeyDataAdd_Numbering2OperationCompleted Is Nothing) Then
            Me.ActivationKeyDataAdd_Numbering2OperationCompleted = AddressOf Me.OnActivationKeyDataAdd_Numbering2OperationCompleted
        End If
        ' The result is delivered through ActivationKeyDataAdd_Numbering2Completed.
        Me.InvokeAsync("ActivationKeyDataAdd_Numbering2", New Object() {ErrMsg}, Me.ActivationKeyDataAdd_Numbering2OperationCompleted, userState)
    End Sub
    
    Private Sub OnActivationKeyDataAdd_Numbering2OperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivationKeyDataAdd_Numbering2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw completion data is forwarded unchanged.
            RaiseEvent ActivationKeyDataAdd_Numbering2Completed(Me, New ActivationKeyDataAdd_Numbering2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike the first two variants, this one also returns a string and an Integer through
    ''' ReturnSerialNoStr and ReturnKeyCount. Both are ByRef, so the caller's current values are
    ''' sent in the request as well.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivationKeyDataAdd_Numbering3", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivationKeyDataAdd_Numbering3(ByRef ErrMsg As String, ByRef ReturnSerialNoStr As String, ByRef ReturnKeyCount As Integer) As Integer
        ' All three ByRef values are sent in declaration order, and each will be overwritten from
        ' the reply.
        Dim results() As Object = Me.Invoke("ActivationKeyDataAdd_Numbering3", New Object() {ErrMsg, ReturnSerialNoStr, ReturnKeyCount})
        ' The result slots follow the ByRef order: 1 is ErrMsg, 2 is ReturnSerialNoStr, 3 is
        ' ReturnKeyCount, and 0 is the return value.
        ErrMsg = CType(results(1),String)
        ' A Nothing slot leaves ReturnSerialNoStr as Nothing, not an empty string.
        ReturnSerialNoStr = CType(results(2),String)
        ' A missing count becomes 0 under Option Strict Off, the same value an actual count of
        ' zero gives.
        ReturnKeyCount = CType(results(3),Integer)
        ' The status is returned only after all three ByRef variables have been updated.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Here all three values are ByVal. The service's replies for them reach the caller only
    ''' through Results indexes 1 to 3 in the completion event.
    ''' </summary>
    Public Sub ActivationKeyDataAdd_Numbering3Async(ByVal ErrMsg As String, ByVal ReturnSerialNoStr As String, ByVal ReturnKeyCount As Integer, ByVal userState As Object)
        If (Me.ActivationKeyDataAdd_Numbering3OperationCompleted Is Nothing) Then
            Me.ActivationKeyDataAdd_Numbering3OperationCompleted = AddressOf Me.OnActivationKeyDataAdd_Numbering3OperationCompleted
        End If
        ' The three values are sent in the same order as in the synchronous form, so the request
        ' bodies match.
        Me.InvokeAsync("ActivationKeyDataAdd_Numbering3", New Object() {ErrMsg, ReturnSerialNoStr, ReturnKeyCount}, Me.ActivationKeyDataAdd_Numbering3OperationCompleted, userState)
    End Sub
    
    Private Sub OnActivationKeyDataAdd_Numbering3OperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivationKeyDataAdd_Numbering3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers read the serial string at Results index 2 and the count at index 3, after
            ' checking Error.
            RaiseEvent ActivationKeyDataAdd_Numbering3Completed(Me, New ActivationKeyDataAdd_Numbering3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' p_DoubleRecordRowNo is a ByRef Long that is both sent and returned, alongside ErrMsg.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivationKeyDataAdd_GridFormat", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivationKeyDataAdd_GridFormat(ByRef ErrMsg As String, ByRef p_DoubleRecordRowNo As Long) As Integer
        ' The order is ErrMsg then p_DoubleRecordRowNo, matching the declaration, so the Long is
        ' the second element.
        Dim results() As Object = Me.Invoke("ActivationKeyDataAdd_GridFormat", New Object() {ErrMsg, p_DoubleRecordRowNo})
        ' Result slots: 0 holds the status, 1 ErrMsg and 2 the row number.
        ErrMsg = CType(results(1),String)
        ' A missing row number becomes 0 under Option Strict Off, so 0 cannot be told apart from
        ' an absent value here.
        p_DoubleRecordRowNo = CType(results(2),Long)
        ' The status is returned after both ByRef values are written.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' The Long is ByVal here. The service's reply for it is read from Results index 2 in the
    ''' completion event.
    ''' </summary>
    Public Sub ActivationKeyDataAdd_GridFormatAsync(ByVal ErrMsg As String, ByVal p_DoubleRecordRowNo As Long, ByVal userState As Object)
        If (Me.ActivationKeyDataAdd_GridFormatOperationCompleted Is Nothing) Then
            Me.ActivationKeyDataAdd_GridFormatOperationCompleted = AddressOf Me.OnActivationKeyDataAdd_GridFormatOperationCompleted
        End If
        ' The request array has the same order as in the synchronous form.
        Me.InvokeAsync("ActivationKeyDataAdd_GridFormat", New Object() {ErrMsg, p_DoubleRecordRowNo}, Me.ActivationKeyDataAdd_GridFormatOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivationKeyDataAdd_GridFormatOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivationKeyDataAdd_GridFormatCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The row number is forwarded inside Results, not as a separate field of the
            ' completion.
            RaiseEvent ActivationKeyDataAdd_GridFormatCompleted(Me, New ActivationKeyDataAdd_GridFormatCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Second GridFormat variant, with the same ErrMsg and p_DoubleRecordRowNo layout.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivationKeyDataAdd_GridFormat2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivationKeyDataAdd_GridFormat2(ByRef ErrMsg As String, ByRef p_DoubleRecordRowNo As Long) As Integer
        ' Two values are sent, the message first and the Long second.
        Dim results() As Object = Me.Invoke("ActivationKeyDataAdd_GridFormat2", New Object() {ErrMsg, p_DoubleRecordRowNo})
        ' ErrMsg from slot 1.
        ErrMsg = CType(results(1),String)
        ' The row number from slot 2, with Nothing becoming 0.
        p_DoubleRecordRowNo = CType(results(2),Long)
        Return CType(results(0),Integer)
    End Function
    
    Public Sub ActivationKeyDataAdd_GridFormat2Async(ByVal ErrMsg As String, ByVal p_DoubleRecordRowNo As Long, ByVal userState As Object)
        If (Me.ActivationKeyDataAdd_GridFormat2OperationCompleted Is Nothing) Then
            Me.ActivationKeyDataAdd_GridFormat2OperationCompleted = AddressOf Me.OnActivationKeyDataAdd_GridFormat2OperationCompleted
        End If
        ' The completion is routed to the handler stored for this variant.
        Me.InvokeAsync("ActivationKeyDataAdd_GridFormat2", New Object() {ErrMsg, p_DoubleRecordRowNo}, Me.ActivationKeyDataAdd_GridFormat2OperationCompleted, userState)
    End Sub
    
    Private Sub OnActivationKeyDataAdd_GridFormat2OperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivationKeyDataAdd_GridFormat2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The row number sits at Results index 2 for handlers.
            RaiseEvent ActivationKeyDataAdd_GridFormat2Completed(Me, New ActivationKeyDataAdd_GridFormat2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Third GridFormat variant, same two ByRef values and Integer status.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivationKeyDataAdd_GridFormat3", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivationKeyDataAdd_GridFormat3(ByRef ErrMsg As String, ByRef p_DoubleRecordRowNo As Long) As Integer
        ' The request carries ErrMsg and then the Long.
        Dim results() As Object = Me.Invoke("ActivationKeyDataAdd_GridFormat3", New Object() {ErrMsg, p_DoubleRecordRowNo})
        ' Slot 1 is the message.
        ErrMsg = CType(results(1),String)
        ' Slot 2 is the returned row number.
        p_DoubleRecordRowNo = CType(results(2),Long)
        Return CType(results(0),Integer)
    End Function
    
    Public Sub ActivationKeyDataAdd_GridFormat3Async(ByVal ErrMsg As String, ByVal p_DoubleRecordRowNo As Long, ByVal userState As Object)
        If (Me.ActivationKeyDataAdd_GridFormat3OperationCompleted Is Nothing) Then
            Me.ActivationKeyDataAdd_GridFormat3OperationCompleted = AddressOf Me.OnActivationKeyDataAdd_GridFormat3OperationCompleted
        End If
        ' The request is queued without waiting, and the reply arrives through
        ' ActivationKeyDataAdd_GridFormat3Completed.
        Me.InvokeAsync("ActivationKeyDataAdd_GridFormat3", New Object() {ErrMsg, p_DoubleRecordRowNo}, Me.ActivationKeyDataAdd_GridFormat3OperationCompleted, userState)
    End Sub
    
    Private Sub OnActivationKeyDataAdd_GridFormat3OperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivationKeyDataAdd_GridFormat3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and userState are forwarded unchanged.
            RaiseEvent ActivationKeyDataAdd_GridFormat3Completed(Me, New ActivationKeyDataAdd_GridFormat3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This sends only ErrMsg. Nothing in the request limits which records the service acts on.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivationKeyDataDelete_AllData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivationKeyDataDelete_AllData(ByRef ErrMsg As String) As Integer
        ' A one-element request.
        Dim results() As Object = Me.Invoke("ActivationKeyDataDelete_AllData", New Object() {ErrMsg})
        ErrMsg = CType(results(1),String)
        ' Status from slot 0.
        Return CType(results(0),Integer)
    End Function
    
    Public Sub ActivationKeyDataDelete_AllDataAsync(ByVal ErrMsg As String, ByVal userState As Object)
        If (Me.ActivationKeyDataDelete_AllDataOperationCompleted Is Nothing) Then
            Me.ActivationKeyDataDelete_AllDataOperationCompleted = AddressOf Me.OnActivationKeyDataDelete_AllDataOperationCompleted
        End If
        ' A call started here can be cancelled through CancelAsync only while its request is still
        ' pending, and only by passing the same userState.
        Me.InvokeAsync("ActivationKeyDataDelete_AllData", New Object() {ErrMsg}, Me.ActivationKeyDataDelete_AllDataOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivationKeyDataDelete_AllDataOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivationKeyDataDelete_AllDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' With no handler attached, the outcome of this call is never seen.
            RaiseEvent ActivationKeyDataDelete_AllDataCompleted(Me, New ActivationKeyDataDelete_AllDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ErrMsg-only request with an Integer reply. Any details of what is created are decided by the
    ''' service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreateTable", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateTable(ByRef ErrMsg As String) As Integer
        ' A single-element request.
        Dim results() As Object = Me.Invoke("CreateTable", New Object() {ErrMsg})
        ErrMsg = CType(results(1),String)
        ' Slot 0 carries the status.
        Return CType(results(0),Integer)
    End Function
    
    Public Sub CreateTableAsync(ByVal ErrMsg As String, ByVal userState As Object)
        If (Me.CreateTableOperationCompleted Is Nothing) Then
            Me.CreateTableOperationCompleted = AddressOf Me.OnCreateTableOperationCompleted
        End If
        ' The result is delivered through CreateTableCompleted.
        Me.InvokeAsync("CreateTable", New Object() {ErrMsg}, Me.CreateTableOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateTableOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateTableCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array is forwarded, status first and message second.
            RaiseEvent CreateTableCompleted(Me, New CreateTableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Another ErrMsg-only operation with an Integer reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddSampleData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddSampleData(ByRef ErrMsg As String) As Integer
        ' A one-element request.
        Dim results() As Object = Me.Invoke("AddSampleData", New Object() {ErrMsg})
        ErrMsg = CType(results(1),String)
        ' A Nothing status becomes 0.
        Return CType(results(0),Integer)
    End Function
    
    Public Sub AddSampleDataAsync(ByVal ErrMsg As String, ByVal userState As Object)
        If (Me.AddSampleDataOperationCompleted Is Nothing) Then
            Me.AddSampleDataOperationCompleted = AddressOf Me.OnAddSampleDataOperationCompleted
        End If
        ' The request matches the synchronous form.
        Me.InvokeAsync("AddSampleData", New Object() {ErrMsg}, Me.AddSampleDataOperationCompleted, userState)
    End Sub
    
    Private Sub OnAddSampleDataOperationCompleted(ByVal arg As Object)
        If (Not (Me.AddSampleDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A handler must check Error before reading Results.
            RaiseEvent AddSampleDataCompleted(Me, New AddSampleDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ErrMsg is the only parameter, so no selection is sent from this side; which data counts as
    ''' selected is decided by the service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivationKeyDataDelete_SelectedData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivationKeyDataDelete_SelectedData(ByRef ErrMsg As String) As Integer
        ' A single-element request.
        Dim results() As Object = Me.Invoke("ActivationKeyDataDelete_SelectedData", New Object() {ErrMsg})
        ErrMsg = CType(results(1),String)
        ' Slot 0 carries the Integer status.
        Return CType(results(0),Integer)
    End Function
    
    Public Sub ActivationKeyDataDelete_SelectedDataAsync(ByVal ErrMsg As String, ByVal userState As Object)
        If (Me.ActivationKeyDataDelete_SelectedDataOperationCompleted Is Nothing) Then
            Me.ActivationKeyDataDelete_SelectedDataOperationCompleted = AddressOf Me.OnActivationKeyDataDelete_SelectedDataOperationCompleted
        End If
        ' The delegate stored for this operation routes its completion to its own event.
        Me.InvokeAsync("ActivationKeyDataDelete_SelectedData", New Object() {ErrMsg}, Me.ActivationKeyDataDelete_SelectedDataOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivationKeyDataDelete_SelectedDataOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivationKeyDataDelete_SelectedDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The completion is forwarded unchanged.
            RaiseEvent ActivationKeyDataDelete_SelectedDataCompleted(Me, New ActivationKeyDataDelete_SelectedDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This returns a Boolean, and its in/out string is named Msg rather than ErrMsg. The result
    ''' layout is still the value at 0 and the string at 1.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/chkFormInput", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function chkFormInput(ByRef Msg As String) As Boolean
        ' Only Msg is sent.
        Dim results() As Object = Me.Invoke("chkFormInput", New Object() {Msg})
        ' Slot 1 overwrites the caller's Msg.
        Msg = CType(results(1),String)
        ' Under Option Strict Off a Nothing slot converts to False, so a missing result reads the
        ' same as a negative one.
        Return CType(results(0),Boolean)
    End Function
    
    Public Sub chkFormInputAsync(ByVal Msg As String, ByVal userState As Object)
        If (Me.chkFormInputOperationCompleted Is Nothing) Then
            Me.chkFormInputOperationCompleted = AddressOf Me.OnchkFormInputOperationCompleted
        End If
        ' The Boolean is delivered at Results index 0 in chkFormInputCompleted.
        Me.InvokeAsync("chkFormInput", New Object() {Msg}, Me.chkFormInputOperationCompleted, userState)
    End Sub
    
    Private Sub OnchkFormInputOperationCompleted(ByVal arg As Object)
        If (Not (Me.chkFormInputCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers get the raw array and must convert index 0 to Boolean themselves, unless
            ' the event-args class does it.
            RaiseEvent chkFormInputCompleted(Me, New chkFormInputCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ErrMsg-only operation with an Integer status. A transport failure still surfaces as an
    ''' exception from Invoke, not as a status value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConnectCheck", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ConnectCheck(ByRef ErrMsg As String) As Integer
        ' A one-element request. If the endpoint cannot be reached, Invoke throws before any
        ' result exists.
        Dim results() As Object = Me.Invoke("ConnectCheck", New Object() {ErrMsg})
        ErrMsg = CType(results(1),String)
        ' The status is read only when a reply arrived.
        Return CType(results(0),Integer)
    End Function
    
    Public Sub ConnectCheckAsync(ByVal ErrMsg As String, ByVal userState As Object)
        If (Me.ConnectCheckOperationCompleted Is Nothing) Then
            Me.ConnectCheckOperationCompleted = AddressOf Me.OnConnectCheckOperationCompleted
        End If
        ' In the asynchronous form a transport failure comes back through the Error of the
        ' completion instead of being thrown.
        Me.InvokeAsync("ConnectCheck", New Object() {ErrMsg}, Me.ConnectCheckOperationCompleted, userState)
    End Sub
    
    Private Sub OnConnectCheckOperationCompleted(ByVal arg As Object)
        If (Not (Me.ConnectCheckCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error is forwarded here, so handlers see unreachable-endpoint failures through it.
            RaiseEvent ConnectCheckCompleted(Me, New ConnectCheckCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ErrMsg-only operation with an Integer status, under its own SOAPAction.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PresenceCheckOfDatabase", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PresenceCheckOfDatabase(ByRef ErrMsg As String) As Integer
        ' A single-element request.
        Dim results() As Object = Me.Invoke("PresenceCheckOfDatabase", New Object() {ErrMsg})
        ErrMsg = CType(results(1),String)
        ' Slot 0 carries the status.
        Return CType(results(0),Integer)
    End Function
    
    Public Sub PresenceCheckOfDatabaseAsync(ByVal ErrMsg As String, ByVal userState As Object)
        If (Me.PresenceCheckOfDatabaseOperationCompleted Is Nothing) Then
            Me.PresenceCheckOfDatabaseOperationCompleted = AddressOf Me.OnPresenceCheckOfDatabaseOperationCompleted
        End If
        ' The result arrives through PresenceCheckOfDatabaseCompleted.
        Me.InvokeAsync("PresenceCheckOfDatabase", New Object() {ErrMsg}, Me.PresenceCheckOfDatabaseOperationCompleted, userState)
    End Sub
    
    Private Sub OnPresenceCheckOfDatabaseOperationCompleted(ByVal arg As Object)
        If (Not (Me.PresenceCheckOfDatabaseCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' With no handler attached, the result is discarded.
            RaiseEvent PresenceCheckOfDatabaseCompleted(Me, New PresenceCheckOfDatabaseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Besides ErrMsg, this returns a Long count through DataRecordCount, which is ByRef and so
    ''' also sent with the caller's current value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PresenceCheckOfDataTable", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PresenceCheckOfDataTable(ByRef ErrMsg As String, ByRef DataRecordCount As Long) As Integer
        ' The order is ErrMsg then DataRecordCount.
        Dim results() As Object = Me.Invoke("PresenceCheckOfDataTable", New Object() {ErrMsg, DataRecordCount})
        ' Slot 1 is the message.
        ErrMsg = CType(results(1),String)
        ' Slot 2 is the count; a missing value becomes 0, the same as an empty table.
        DataRecordCount = CType(results(2),Long)
        ' The status is returned after both ByRef values are written.
        Return CType(results(0),Integer)
    End Function
    
    Public Sub PresenceCheckOfDataTableAsync(ByVal ErrMsg As String, ByVal DataRecordCount As Long, ByVal userState As Object)
        If (Me.PresenceCheckOfDataTableOperationCompleted Is Nothing) Then
            Me.PresenceCheckOfDataTableOperationCompleted = AddressOf Me.OnPresenceCheckOfDataTableOperationCompleted
        End If
        ' The count is sent as given, and the service's count comes back at Results index 2.
        Me.InvokeAsync("PresenceCheckOfDataTable", New Object() {ErrMsg, DataRecordCount}, Me.PresenceCheckOfDataTableOperationCompleted, userState)
    End Sub
    
    Private Sub OnPresenceCheckOfDataTableOperationCompleted(ByVal arg As Object)
        If (Not (Me.PresenceCheckOfDataTableCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers find the status at 0, the message at 1 and the count at 2.
            RaiseEvent PresenceCheckOfDataTableCompleted(Me, New PresenceCheckOfDataTableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' All six parameters are ByRef and none is named ErrMsg. The caller's six values go out, and
    ''' all six are replaced from the reply, with the Boolean as the return value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaiFileRead", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function WaiFileRead(ByRef tmp_DatabaseConnectstringSelectFlag As Integer, ByRef tmp_ConnectionString As String, ByRef tmp_WebServiceCheckPassword As String, ByRef tmp_NR2LicenseTotalCount As Long, ByRef tmp_ProductIdNumberOfDigits As Integer, ByRef tmp_SerialNoNumberOfDigits As Integer) As Boolean
        ' The six values are sent in declaration order, so the request carries whatever the
        ' caller's variables held, including any password string already in
        ' tmp_WebServiceCheckPassword.
        Dim results() As Object = Me.Invoke("WaiFileRead", New Object() {tmp_DatabaseConnectstringSelectFlag, tmp_ConnectionString, tmp_WebServiceCheckPassword, tmp_NR2LicenseTotalCount, tmp_ProductIdNumberOfDigits, tmp_SerialNoNumberOfDigits})
        ' Slots 1 to 6 map in declaration order. Here, 1 is the Integer flag.
        tmp_DatabaseConnectstringSelectFlag = CType(results(1),Integer)
        ' Slot 2 is the connection string; a Nothing slot leaves it Nothing.
        tmp_ConnectionString = CType(results(2),String)
        ' Slot 3 is tmp_WebServiceCheckPassword.
        tmp_WebServiceCheckPassword = CType(results(3),String)
        ' Slot 4 is the Long total; a missing value becomes 0.
        tmp_NR2LicenseTotalCount = CType(results(4),Long)
        ' Slot 5 is the product ID digit count, with Nothing becoming 0.
        tmp_ProductIdNumberOfDigits = CType(results(5),Integer)
        ' Slot 6 is the serial number digit count, with the same conversion.
        tmp_SerialNoNumberOfDigits = CType(results(6),Integer)
        ' A missing Boolean converts to False. All six ByRef values have already been overwritten
        ' by then.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Here the six values are ByVal and are only sent. Their replacements arrive at Results
    ''' indexes 1 to 6 in WaiFileReadCompleted.
    ''' </summary>
    Public Sub WaiFileReadAsync(ByVal tmp_DatabaseConnectstringSelectFlag As Integer, ByVal tmp_ConnectionString As String, ByVal tmp_WebServiceCheckPassword As String, ByVal tmp_NR2LicenseTotalCount As Long, ByVal tmp_ProductIdNumberOfDigits As Integer, ByVal tmp_SerialNoNumberOfDigits As Integer, ByVal userState As Object)
        If (Me.WaiFileReadOperationCompleted Is Nothing) Then
            Me.WaiFileReadOperationCompleted = AddressOf Me.OnWaiFileReadOperationCompleted
        End If
        ' The request array matches the synchronous order, so the service receives the same six
        ' elements either way.
        Me.InvokeAsync("WaiFileRead", New Object() {tmp_DatabaseConnectstringSelectFlag, tmp_ConnectionString, tmp_WebServiceCheckPassword, tmp_NR2LicenseTotalCount, tmp_ProductIdNumberOfDigits, tmp_SerialNoNumberOfDigits}, Me.WaiFileReadOperationCompleted, userState)
    End Sub
    
    Private Sub OnWaiFileReadOperationCompleted(ByVal arg As Object)
        If (Not (Me.WaiFileReadCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The reply's values, including the connection string and password slots, reach every
            ' attached handler through Results.
            RaiseEvent WaiFileReadCompleted(Me, New WaiFileReadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ErrMsg-only operation with an Integer status. No values about the local machine are sent in
    ''' this request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EURegistryInfoAndDBInfoCheck", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function EURegistryInfoAndDBInfoCheck(ByRef ErrMsg As String) As Integer
        ' A single-element request.
        Dim results() As Object = Me.Invoke("EURegistryInfoAndDBInfoCheck", New Object() {ErrMsg})
        ErrMsg = CType(results(1),String)
        ' Slot 0 carries the status.
        Return CType(results(0),Integer)
    End Function
    
    Public Sub EURegistryInfoAndDBInfoCheckAsync(ByVal ErrMsg As String, ByVal userState As Object)
        If (Me.EURegistryInfoAndDBInfoCheckOperationCompleted Is Nothing) Then
            Me.EURegistryInfoAndDBInfoCheckOperationCompleted = AddressOf Me.OnEURegistryInfoAndDBInfoCheckOperationCompleted
        End If
        ' The result arrives through EURegistryInfoAndDBInfoCheckCompleted.
        Me.InvokeAsync("EURegistryInfoAndDBInfoCheck", New Object() {ErrMsg}, Me.EURegistryInfoAndDBInfoCheckOperationCompleted, userState)
    End Sub
    
    Private Sub OnEURegistryInfoAndDBInfoCheckOperationCompleted(ByVal arg As Object)
        If (Not (Me.EURegistryInfoAndDBInfoCheckCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The completion is forwarded unchanged.
            RaiseEvent EURegistryInfoAndDBInfoCheckCompleted(Me, New EURegistryInfoAndDBInfoCheckCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The first RandomNumbering variant sends only ErrMsg and returns an Integer, like the first
    ''' two Numbering variants.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivationKeyDataAdd_RandomNumbering", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivationKeyDataAdd_RandomNumbering(ByRef ErrMsg As String) As Integer
        ' A one-element request.
        Dim results() As Object = Me.Invoke("ActivationKeyDataAdd_RandomNumbering", New Object() {ErrMsg})
        ErrMsg = CType(results(1),String)
        ' Status from slot 0.
        Return CType(results(0),Integer)
    End Function
    
    Public Sub ActivationKeyDataAdd_RandomNumberingAsync(ByVal ErrMsg As String, ByVal userState As Object)
        If (Me.ActivationKeyDataAdd_RandomNumberingOperationCompleted Is Nothing) Then
            Me.ActivationKeyDataAdd_RandomNumberingOperationCompleted = AddressOf Me.OnActivationKeyDataAdd_RandomNumberingOperationCompleted
        End If
        ' The request is built the same way as in the synchronous method.
        Me.InvokeAsync("ActivationKeyDataAdd_RandomNumbering", New Object() {ErrMsg}, Me.ActivationKeyDataAdd_RandomNumberingOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivationKeyDataAdd_RandomNumberingOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivationKeyDataAdd_RandomNumberingCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results carries the status at 0 and the message at 1.
            RaiseEvent ActivationKeyDataAdd_RandomNumberingCompleted(Me, New ActivationKeyDataAdd_RandomNumberingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Second RandomNumbering variant, with the same layout.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivationKeyDataAdd_RandomNumbering2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivationKeyDataAdd_RandomNumbering2(ByRef ErrMsg As String) As Integer
        ' A single-element request.
        Dim results() As Object = Me.Invoke("ActivationKeyDataAdd_RandomNumbering2", New Object() {ErrMsg})
        ErrMsg = CType(results(1),String)
        ' A Nothing status becomes 0.
        Return CType(results(0),Integer)
    End Function
    
    Public Sub ActivationKeyDataAdd_RandomNumbering2Async(ByVal ErrMsg As String, ByVal userState As Object)
        If (Me.ActivationKeyDataAdd_RandomNumbering2OperationCompleted Is Nothing) Then
            Me.ActivationKeyDataAdd_RandomNumbering2OperationCompleted = AddressOf Me.OnActivationKeyDataAdd_RandomNumbering2OperationCompleted
        End If
        ' The completion is routed to this variant's handler.
        Me.InvokeAsync("ActivationKeyDataAdd_RandomNumbering2", New Object() {ErrMsg}, Me.ActivationKeyDataAdd_RandomNumbering2OperationCompleted, userState)
    End Sub
    
    Private Sub OnActivationKeyDataAdd_RandomNumbering2OperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivationKeyDataAdd_RandomNumbering2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only subscribers of this variant's event see its completion.
            RaiseEvent ActivationKeyDataAdd_RandomNumbering2Completed(Me, New ActivationKeyDataAdd_RandomNumbering2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same three ByRef values as ActivationKeyDataAdd_Numbering3: ErrMsg, ReturnSerialNoStr and
    ''' ReturnKeyCount.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivationKeyDataAdd_RandomNumbering3", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivationKeyDataAdd_RandomNumbering3(ByRef ErrMsg As String, ByRef ReturnSerialNoStr As String, ByRef ReturnKeyCount As Integer) As Integer
        ' All three are sent with the caller's current values, in declaration order.
        Dim results() As Object = Me.Invoke("ActivationKeyDataAdd_RandomNumbering3", New Object() {ErrMsg, ReturnSerialNoStr, ReturnKeyCount})
        ' Slot 1 is ErrMsg.
        ErrMsg = CType(results(1),String)
        ' Slot 2 is the serial string; it stays Nothing if the reply has no value.
        ReturnSerialNoStr = CType(results(2),String)
        ' Slot 3 is the count, with Nothing becoming 0.
        ReturnKeyCount = CType(results(3),Integer)
        ' The status is returned after the three ByRef values are written.
        Return CType(results(0),Integer)
    End Function
    
    Public Sub ActivationKeyDataAdd_RandomNumbering3Async(ByVal ErrMsg As String, ByVal ReturnSerialNoStr As String, ByVal ReturnKeyCount As Integer, ByVal userState As Object)
        If (Me.ActivationKeyDataAdd_RandomNumbering3OperationCompleted Is Nothing) Then
            Me.ActivationKeyDataAdd_RandomNumbering3OperationCompleted = AddressOf Me.OnActivationKeyDataAdd_RandomNumbering3OperationCompleted
        End If
        ' The three values are sent as given. The service's replies are read from Results indexes
        ' 1 to 3.
        Me.InvokeAsync("ActivationKeyDataAdd_RandomNumbering3", New Object() {ErrMsg, ReturnSerialNoStr, ReturnKeyCount}, Me.ActivationKeyDataAdd_RandomNumbering3OperationCompleted, userState)
    End Sub
    
    Private Sub OnActivationKeyDataAdd_RandomNumbering3OperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivationKeyDataAdd_RandomNumbering3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers read the same index layout as the synchronous method's result array.
            RaiseEvent ActivationKeyDataAdd_RandomNumbering3Completed(Me, New ActivationKeyDataAdd_RandomNumbering3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' p_DoubleRowNo is a ByRef Long returned alongside ErrMsg, with the same layout as the
    ''' GridFormat variants.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivationKeyDataInDataTable_DoubleCheck", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivationKeyDataInDataTable_DoubleCheck(ByRef ErrMsg As String, ByRef p_DoubleRowNo As Long) As Integer
        ' The order is ErrMsg then p_DoubleRowNo.
        Dim results() As Object = Me.Invoke("ActivationKeyDataInDataTable_DoubleCheck", New Object() {ErrMsg, p_DoubleRowNo})
        ' Slot 1 is the message.
        ErrMsg = CType(results(1),String)
        ' Slot 2 is the row number; a missing value becomes 0.
        p_DoubleRowNo = CType(results(2),Long)
        ' The status is returned after both ByRef values are written.
        Return CType(results(0),Integer)
    End Function
    
    Public Sub ActivationKeyDataInDataTable_DoubleCheckAsync(ByVal ErrMsg As String, ByVal p_DoubleRowNo As Long, ByVal userState As Object)
        If (Me.ActivationKeyDataInDataTable_DoubleCheckOperationCompleted Is Nothing) Then
            Me.ActivationKeyDataInDataTable_DoubleCheckOperationCompleted = AddressOf Me.OnActivationKeyDataInDataTable_DoubleCheckOperationCompleted
        End If
        ' The Long is sent as given, and the service's value comes back at Results index 2.
        Me.InvokeAsync("ActivationKeyDataInDataTable_DoubleCheck", New Object() {ErrMsg, p_DoubleRowNo}, Me.ActivationKeyDataInDataTable_DoubleCheckOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivationKeyDataInDataTable_DoubleCheckOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivationKeyDataInDataTable_DoubleCheckCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The completion is forwarded unchanged.
            RaiseEvent ActivationKeyDataInDataTable_DoubleCheckCompleted(Me, New ActivationKeyDataInDataTable_DoubleCheckCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Four ByVal identifying strings go out. Five ByRef values go both ways: ErrMsg,
    ''' p_CertificationID, p_LicenseKey, p_CertificationFlag and a Nullable Date.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfo(ByVal p_ProductID As String, ByVal p_SerialNo As String, ByVal p_MACAdd As String, ByVal p_CPUInfo As String, ByRef ErrMsg As String, ByRef p_CertificationID As String, ByRef p_LicenseKey As String, ByRef p_CertificationFlag As Integer, ByRef StartCertificationDateTime As System.Nullable(Of Date)) As Integer
        ' Nine values are sent in declaration order. The caller's current values of the five ByRef
        ' parameters are part of the request.
        Dim results() As Object = Me.Invoke("SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfo", New Object() {p_ProductID, p_SerialNo, p_MACAdd, p_CPUInfo, ErrMsg, p_CertificationID, p_LicenseKey, p_CertificationFlag, StartCertificationDateTime})
        ' The four ByVal strings take no slot, so slot 1 is ErrMsg.
        ErrMsg = CType(results(1),String)
        ' Slot 2 is p_CertificationID.
        p_CertificationID = CType(results(2),String)
        ' Slot 3 is p_LicenseKey; it stays Nothing if the reply has no value.
        p_LicenseKey = CType(results(3),String)
        ' Slot 4 is the flag; a missing value becomes 0.
        p_CertificationFlag = CType(results(4),Integer)
        ' Slot 5 converts to a Nullable Date. A Nothing slot gives a value with HasValue False
        ' rather than a default date.
        StartCertificationDateTime = CType(results(5),System.Nullable(Of Date))
        ' The status is returned after all five ByRef values are written.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' All nine values are ByVal here. The reply's five values arrive at Results indexes 1 to 5 in
    ''' the completion event.
    ''' </summary>
    Public Sub SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfoAsync(ByVal p_ProductID As String, ByVal p_SerialNo As String, ByVal p_MACAdd As String, ByVal p_CPUInfo As String, ByVal ErrMsg As String, ByVal p_CertificationID As String, ByVal p_LicenseKey As String, ByVal p_CertificationFlag As Integer, ByVal StartCertificationDateTime As System.Nullable(Of Date), ByVal userState As Object)
        If (Me.SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfoOperationCompleted Is Nothing) Then
            Me.SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfoOperationCompleted = AddressOf Me.OnSearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfoOperationCompleted
        End If
        ' The request array matches the synchronous order, so both paths send the same nine
        ' elements.
        Me.InvokeAsync("SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfo", New Object() {p_ProductID, p_SerialNo, p_MACAdd, p_CPUInfo, ErrMsg, p_CertificationID, p_LicenseKey, p_CertificationFlag, StartCertificationDateTime}, Me.SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OnSearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results keeps the synchronous layout: status at 0 and ErrMsg through
            ' StartCertificationDateTime at 1 to 5.
            RaiseEvent SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfoCompleted(Me, New SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This extends the first Search operation with two more ByRef values, a Byte and a second
    ''' Nullable Date, seven in all.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfo2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfo2(ByVal p_ProductID As String, ByVal p_SerialNo As String, ByVal p_MACAdd As String, ByVal p_CPUInfo As String, ByRef ErrMsg As String, ByRef p_CertificationID As String, ByRef p_LicenseKey As String, ByRef p_CertificationFlag As Integer, ByRef StartCertificationDateTime As System.Nullable(Of Date), ByRef b_UseExpirationDate As Byte, ByRef b_ExpirationDate As System.Nullable(Of Date)) As Integer
        ' Eleven values are sent in declaration order, the four identifying strings followed by
        ' the seven ByRef values.
        Dim results() As Object = Me.Invoke("SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfo2", New Object() {p_ProductID, p_SerialNo, p_MACAdd, p_CPUInfo, ErrMsg, p_CertificationID, p_LicenseKey, p_CertificationFlag, StartCertificationDateTime, b_UseExpirationDate, b_ExpirationDate})
        ' Slot 1 is ErrMsg; the mapping to slot 5 is the same as in the first Search operation.
        ErrMsg = CType(results(1),String)
        ' Slot 2 is p_CertificationID.
        p_CertificationID = CType(results(2),String)
        ' Slot 3 is p_LicenseKey.
        p_LicenseKey = CType(results(3),String)
        ' Slot 4 is the flag, with Nothing becoming 0.
        p_CertificationFlag = CType(results(4),Integer)
        ' Slot 5 is the first Nullable Date; Nothing gives a value with HasValue False.
        StartCertificationDateTime = CType(results(5),System.Nullable(Of Date))
        ' Slot 6 is the Byte; a missing value becomes 0.
        b_UseExpirationDate = CType(results(6),Byte)
        ' Slot 7 is b_ExpirationDate. It can be empty even when the Byte is set, and nothing here
        ' ties the two together.
        b_ExpirationDate = CType(results(7),System.Nullable(Of Date))
        ' The status is returned after all seven ByRef values are written.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' All eleven values are ByVal here. The seven returned values are read from Results indexes 1
    ''' to 7.
    ''' </summary>
    Public Sub SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfo2Async(ByVal p_ProductID As String, ByVal p_SerialNo As String, ByVal p_MACAdd As String, ByVal p_CPUInfo As String, ByVal ErrMsg As String, ByVal p_CertificationID As String, ByVal p_LicenseKey As String, ByVal p_CertificationFlag As Integer, ByVal StartCertificationDateTime As System.Nullable(Of Date), ByVal b_UseExpirationDate As Byte, ByVal b_ExpirationDate As System.Nullable(Of Date), ByVal userState As Object)
        If (Me.SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfo2OperationCompleted Is Nothing) Then
            Me.SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfo2OperationCompleted = AddressOf Me.OnSearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfo2OperationCompleted
        End If
        ' Same element order as the synchronous form.
        Me.InvokeAsync("SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfo2", New Object() {p_ProductID, p_SerialNo, p_MACAdd, p_CPUInfo, ErrMsg, p_CertificationID, p_LicenseKey, p_CertificationFlag, StartCertificationDateTime, b_UseExpirationDate, b_ExpirationDate}, Me.SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfo2OperationCompleted, userState)
    End Sub
    
    Private Sub OnSearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfo2OperationCompleted(ByVal arg As Object)
        If (Not (Me.SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfo2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers find b_UseExpirationDate at Results index 6 and b_ExpirationDate at index
            ' 7.
            RaiseEvent SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfo2Completed(Me, New SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfo2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' p_ProductID and p_SerialNo go out ByVal. ErrMsg, a Byte and a Nullable Date come back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetExpirationDateFromKeyRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetExpirationDateFromKeyRecord(ByVal p_ProductID As String, ByVal p_SerialNo As String, ByRef ErrMsg As String, ByRef b_UseExpirationDate As Byte, ByRef b_ExpirationDate As System.Nullable(Of Date)) As Integer
        ' Five values are sent in declaration order, including the caller's current Byte and date.
        Dim results() As Object = Me.Invoke("GetExpirationDateFromKeyRecord", New Object() {p_ProductID, p_SerialNo, ErrMsg, b_UseExpirationDate, b_ExpirationDate})
        ' Slot 1 is ErrMsg.
        ErrMsg = CType(results(1),String)
        ' Slot 2 is the Byte, with Nothing becoming 0.
        b_UseExpirationDate = CType(results(2),Byte)
        ' Slot 3 is the date; Nothing gives a value with HasValue False.
        b_ExpirationDate = CType(results(3),System.Nullable(Of Date))
        ' The status is returned after the three ByRef values are written.
        Return CType(results(0),Integer)
    End Function
    
    Public Sub GetExpirationDateFromKeyRecordAsync(ByVal p_ProductID As String, ByVal p_SerialNo As String, ByVal ErrMsg As String, ByVal b_UseExpirationDate As Byte, ByVal b_ExpirationDate As System.Nullable(Of Date), ByVal userState As Object)
        If (Me.GetExpirationDateFromKeyRecordOperationCompleted Is Nothing) Then
            Me.GetExpirationDateFromKeyRecordOperationCompleted = AddressOf Me.OnGetExpirationDateFromKeyRecordOperationCompleted
        End If
        ' The request is built the same way as in the synchronous form, and the three replies are
        ' read from Results indexes 1 to 3.
        Me.InvokeAsync("GetExpirationDateFromKeyRecord", New Object() {p_ProductID, p_SerialNo, ErrMsg, b_UseExpirationDate, b_ExpirationDate}, Me.GetExpirationDateFromKeyRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetExpirationDateFromKeyRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetExpirationDateFromKeyRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The completion is forwarded unchanged.
            RaiseEvent GetExpirationDateFromKeyRecordCompleted(Me, New GetExpirationDateFromKeyRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This has the same parameter shape and result layout as GetExpirationDateFromKeyRecord, under
    ''' its own SOAPAction.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivationKeyTableGetExpirationDate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivationKeyTableGetExpirationDate(ByVal p_ProductID As String, ByVal p_SerialNo As String, ByRef ErrMsg As String, ByRef p_UseExpirationDate As Byte, ByRef p_ExpirationDate As System.Nullable(Of Date)) As Integer
        ' Five values are sent: the two identifiers, then ErrMsg, the Byte and the date.
        Dim results() As Object = Me.Invoke("ActivationKeyTableGetExpirationDate", New Object() {p_ProductID, p_SerialNo, ErrMsg, p_UseExpirationDate, p_ExpirationDate})
        ' Slot 1 is ErrMsg.
        ErrMsg = CType(results(1),String)
        ' Slot 2 is p_UseExpirationDate, with Nothing becoming 0.
        p_UseExpirationDate = CType(results(2),Byte)
        ' Slot 3 is p_ExpirationDate, which may come back without a value.
        p_ExpirationDate = CType(results(3),System.Nullable(Of Date))
        ' The status is returned after the ByRef values are written.
        Return CType(results(0),Integer)
    End Function
    
    Public Sub ActivationKeyTableGetExpirationDateAsync(ByVal p_ProductID As String, ByVal p_SerialNo As String, ByVal ErrMsg As String, ByVal p_UseExpirationDate As Byte, ByVal p_ExpirationDate As System.Nullable(Of Date), ByVal userState As Object)
        If (Me.ActivationKeyTableGetExpirationDateOperationCompleted Is Nothing) Then
            Me.ActivationKeyTableGetExpirationDateOperationCompleted = AddressOf Me.OnActivationKeyTableGetExpirationDateOperationCompleted
        End If
        ' The delegate stored for this operation keeps its completions separate from
        ' GetExpirationDateFromKeyRecord's.
        Me.InvokeAsync("ActivationKeyTableGetExpirationDate", New Object() {p_ProductID, p_SerialNo, ErrMsg, p_UseExpirationDate, p_ExpirationDate}, Me.ActivationKeyTableGetExpirationDateOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivationKeyTableGetExpirationDateOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivationKeyTableGetExpirationDateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers read the Byte at index 2 and the date at index 3.
            RaiseEvent ActivationKeyTableGetExpirationDateCompleted(Me, New ActivationKeyTableGetExpirationDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Here the Byte and the Nullable Date are ByVal inputs. ErrMsg is the only value written back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivationKeyChangeExpirationDate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivationKeyChangeExpirationDate(ByVal p_ProductID As String, ByVal p_SerialNo As String, ByVal p_UseExpirationDate As Byte, ByVal p_ExpirationDate As System.Nullable(Of Date), ByRef ErrMsg As String) As Integer
        ' The order is p_ProductID, p_SerialNo, p_UseExpirationDate, p_ExpirationDate, ErrMsg. A
        ' Nullable Date with no value is sent as an empty element.
        Dim results() As Object = Me.Invoke("ActivationKeyChangeExpirationDate", New Object() {p_ProductID, p_SerialNo, p_UseExpirationDate, p_ExpirationDate, ErrMsg})
        ' The four inputs take no slot, so slot 1 is ErrMsg.
        ErrMsg = CType(results(1),String)
        ' Slot 0 carries the Integer status.
        Return CType(results(0),Integer)
    End Function
    
    Public Sub ActivationKeyChangeExpirationDateAsync(ByVal p_ProductID As String, ByVal p_SerialNo As String, ByVal p_UseExpirationDate As Byte, ByVal p_ExpirationDate As System.Nullable(Of Date), ByVal ErrMsg As String, ByVal userState As Object)
        If (Me.ActivationKeyChangeExpirationDateOperationCompleted Is Nothing) Then
            Me.ActivationKeyChangeExpirationDateOperationCompleted = AddressOf Me.OnActivationKeyChangeExpirationDateOperationCompleted
        End If
        ' The same five values are sent as in the synchronous form, and the status comes back
        ' through the completion event.
        Me.InvokeAsync("ActivationKeyChangeExpirationDate", New Object() {p_ProductID, p_SerialNo, p_UseExpirationDate, p_ExpirationDate, ErrMsg}, Me.ActivationKeyChangeExpirationDateOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivationKeyChangeExpirationDateOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivationKeyChangeExpirationDateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The completion carries no copy of the new date, so a handler that needs it must put
            ' it in userState.
            RaiseEvent ActivationKeyChangeExpirationDateCompleted(Me, New ActivationKeyChangeExpirationDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' p_ExternalLinkKey goes out ByVal. ErrMsg, a combined string and a count come back through
    ''' ByRef parameters.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetProdictIDAndSerialNoByExternalLinkKey", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetProdictIDAndSerialNoByExternalLinkKey(ByVal p_ExternalLinkKey As String, ByRef ErrMsg As String, ByRef ReturnProductIDAndSerialNo As String, ByRef ReturnProductIDAndSerialNoCount As Integer) As Integer
        ' Four values are sent in declaration order, including the caller's current string and
        ' count.
        Dim results() As Object = Me.Invoke("GetProdictIDAndSerialNoByExternalLinkKey", New Object() {p_ExternalLinkKey, ErrMsg, ReturnProductIDAndSerialNo, ReturnProductIDAndSerialNoCount})
        ' Slot 1 is ErrMsg.
        ErrMsg = CType(results(1),String)
        ' Slot 2 is ReturnProductIDAndSerialNo, returned as a single string with no splitting done
        ' on this side.
        ReturnProductIDAndSerialNo = CType(results(2),String)
        ' Slot 3 is the count, with Nothing becoming 0.
        ReturnProductIDAndSerialNoCount = CType(results(3),Integer)
        ' The status is returned after the three ByRef values are written.
        Return CType(results(0),Integer)
    End Function
    
    Public Sub GetProdictIDAndSerialNoByExternalLinkKeyAsync(ByVal p_ExternalLinkKey As String, ByVal ErrMsg As String, ByVal ReturnProductIDAndSerialNo As String, ByVal ReturnProductIDAndSerialNoCount As Integer, ByVal userState As Object)
        If (Me.GetProdictIDAndSerialNoByExternalLinkKeyOperationCompleted Is Nothing) Then
            Me.GetProdictIDAndSerialNoByExternalLinkKeyOperationCompleted = AddressOf Me.OnGetProdictIDAndSerialNoByExternalLinkKeyOperationCompleted
        End If
        ' All four values are ByVal here, and the service's replies are read from Results indexes
        ' 1 to 3.
        Me.InvokeAsync("GetProdictIDAndSerialNoByExternalLinkKey", New Object() {p_ExternalLinkKey, ErrMsg, ReturnProductIDAndSerialNo, ReturnProductIDAndSerialNoCount}, Me.GetProdictIDAndSerialNoByExternalLinkKeyOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetProdictIDAndSerialNoByExternalLinkKeyOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetProdictIDAndSerialNoByExternalLinkKeyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The completion is forwarded unchanged.
            RaiseEvent GetProdictIDAndSerialNoByExternalLinkKeyCompleted(Me, New GetProdictIDAndSerialNoByExternalLinkKeyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Two identifiers go out ByVal. ErrMsg and five separate strings, ReturnFreeItem1 to
    ''' ReturnFreeItem5, come back ByRef.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFreeItem1To5ByProductIDAndSerialNo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFreeItem1To5ByProductIDAndSerialNo(ByVal p_ProductID As String, ByVal p_SerialNo As String, ByRef ErrMsg As String, ByRef ReturnFreeItem1 As String, ByRef ReturnFreeItem2 As String, ByRef ReturnFreeItem3 As String, ByRef ReturnFreeItem4 As String, ByRef ReturnFreeItem5 As String) As Integer
        ' Eight values are sent in declaration order, so the caller's current five item strings
        ' are part of the request.
        Dim results() As Object = Me.Invoke("GetFreeItem1To5ByProductIDAndSerialNo", New Object() {p_ProductID, p_SerialNo, ErrMsg, ReturnFreeItem1, ReturnFreeItem2, ReturnFreeItem3, ReturnFreeItem4, ReturnFreeItem5})
        ' Slot 1 is ErrMsg.
        ErrMsg = CType(results(1),String)
        ' Slots 2 to 6 hold the five items in order, so ReturnFreeItem1 comes from slot 2.
        ReturnFreeItem1 = CType(results(2),String)
        ' ReturnFreeItem2 from slot 3.
        ReturnFreeItem2 = CType(results(3),String)
        ' ReturnFreeItem3 from slot 4.
        ReturnFreeItem3 = CType(results(4),String)
        ' ReturnFreeItem4 from slot 5.
        ReturnFreeItem4 = CType(results(5),String)
        ' ReturnFreeItem5 from slot 6; any empty slot leaves its variable Nothing.
        ReturnFreeItem5 = CType(results(6),String)
        ' The status is returned after all six ByRef values are written.
        Return CType(results(0),Integer)
    End Function
    
    Public Sub GetFreeItem1To5ByProductIDAndSerialNoAsync(ByVal p_ProductID As String, ByVal p_SerialNo As String, ByVal ErrMsg As String, ByVal ReturnFreeItem1 As String, ByVal ReturnFreeItem2 As String, ByVal ReturnFreeItem3 As String, ByVal ReturnFreeItem4 As String, ByVal ReturnFreeItem5 As String, ByVal userState As Object)
        If (Me.GetFreeItem1To5ByProductIDAndSerialNoOperationCompleted Is Nothing) Then
            Me.GetFreeItem1To5ByProductIDAndSerialNoOperationCompleted = AddressOf Me.OnGetFreeItem1To5ByProductIDAndSerialNoOperationCompleted
        End If
        ' The same eight-element request is sent as in the synchronous form. The items come back
        ' at Results indexes 2 to 6.
        Me.InvokeAsync("GetFreeItem1To5ByProductIDAndSerialNo", New Object() {p_ProductID, p_SerialNo, ErrMsg, ReturnFreeItem1, ReturnFreeItem2, ReturnFreeItem3, ReturnFreeItem4, ReturnFreeItem5}, Me.GetFreeItem1To5ByProductIDAndSerialNoOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetFreeItem1To5ByProductIDAndSerialNoOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetFreeItem1To5ByProductIDAndSerialNoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' With no handler attached, the five returned items are discarded.
            RaiseEvent GetFreeItem1To5ByProductIDAndSerialNoCompleted(Me, New GetFreeItem1To5ByProductIDAndSerialNoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Callers pass the same userState they gave to one of the Async methods to cancel that pending
    ''' call. This works for every operation above, because each one hands its userState to
    ''' InvokeAsync.
    ''' </summary>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        ' The base class finds the pending call by userState. What the matching completion handler
        ' then sees in Cancelled and Error is set by the base class.
        MyBase.CancelAsync(userState)
    End Sub
    
    ''' <summary>
    ''' The constructor and the Url setter both call this to decide whether default credentials may
    ''' be switched on or off automatically. It returns True only when the address parses, names the
    ''' host localhost, and uses port 1024 or higher.
    ''' </summary>
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        ' Nothing and the String.Empty instance return False before parsing. The constructor and
        ' Url setter therefore treat an unset address as non-local, and the Uri constructor is
        ' never reached for them.
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            Return false
        End If
        ' A relative or malformed address makes the Uri constructor throw UriFormatException. The
        ' exception leaves the Url setter or the constructor, and the address is not stored.
        Dim wsUri As System.Uri = New System.Uri(url)
        If ((wsUri.Port >= 1024)  _
                    AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
            Return true
        End If
        ' Every address that fails either test, including one with a non-localhost host or a port
        ' below 1024, ends here as non-local.
        Return false
    End Function
End Class
