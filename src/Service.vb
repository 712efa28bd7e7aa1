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
 System.Web.Services.WebServiceBindingAttribute(Name:="ServiceSoap", [Namespace]:="http:'tempuri.org/")>  _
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
        MyBase.New
        ' The address is read from application settings each time an instance is built, so a
        ' changed setting takes effect only for new instances. The assignment goes through the
        ' shadowing Url setter while useDefaultCredentialsSetExplicitly still holds its
        ' default of False.
        Me.Url = My.MySettings.Default.Gartavan_NR_localhost_Service
        ' The test runs against the address just assigned, so the credential decision follows
        ' the configured setting rather than any address the base class started with.
        If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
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
    
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            Return false
        End If
        Dim wsUri As System.Uri = New System.Uri(url)
        If ((wsUri.Port >= 1024)  _
                    AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
            Return true
        End If
        Return false
    End Function
End Class
