Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' Carries the outcome of the asynchronous WaiFileRead call to its completed handler. Index 0
''' holds the return value and indexes 1 to 6 hold the values the service hands back by
''' reference, in that order. If the service signature changes, every index below must move with
''' it, or CType reads the wrong field or throws InvalidCastException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Class WaiFileReadCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Keeps the array passed in by the proxy. The getters read it by fixed position and never
    ''' check its length, so a shorter array throws IndexOutOfRangeException on access.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Friend, so only code in this assembly can create instances. When exception is set or
    ''' cancelled is True, results may be Nothing. The getters still never touch it then,
    ''' because the check before each read throws first.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps exception, cancelled and userState. Error, Cancelled and
        ' UserState stay readable even when every result getter below would throw.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array reference as given, not a copy, so a later write to that same array by
        ' its holder changes what the getters below return.
        Me.results = results
    End Sub

    ''' <summary>
    ''' EditorBrowsableState.Never keeps this property out of IntelliSense member lists, as on every
    ''' property in these classes; code that names it directly still compiles and runs.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws TargetInvocationException wrapping the call's exception, or
            ' InvalidOperationException if the call was cancelled. A handler should test Error
            ' and Cancelled before reading any property here.
            Me.RaiseExceptionIfNecessary
            ' CType from Object follows VB conversion rules, so a Nothing element gives False
            ' rather than an exception.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property

    ''' <summary>
    ''' Reads index 1 as Integer. A string element such as "2" converts to 2, while a boxed Long
    ''' such as 3000000000 makes CType throw OverflowException rather than truncate.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property tmp_DatabaseConnectstringSelectFlag() As Integer
        Get
            ' The check runs on every read, not once per instance. The base class fixes Error and
            ' Cancelled in its constructor, so repeated reads of any property here give the same
            ' outcome each time.
            Me.RaiseExceptionIfNecessary
            ' A Nothing element converts to 0, so a missing value cannot be told apart from a
            ' real zero.
            Return CType(Me.results(1),Integer)
        End Get
    End Property

    ''' <summary>
    ''' Reads index 2. A non-string element, for example a boxed Integer 5, comes back as the string
    ''' "5" under VB conversion rules rather than failing the cast.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property tmp_ConnectionString() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' CType of a Nothing element to String gives Nothing, not an empty string. Callers
            ' must allow for that before using the value.
            Return CType(Me.results(2),String)
        End Get
    End Property

    ''' <summary>
    ''' Index 3 is handed to the caller exactly as stored; this getter neither trims nor checks the
    ''' string.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property tmp_WebServiceCheckPassword() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' As with index 2, an element of Nothing is returned as Nothing, so test for it before
            ' calling string members.
            Return CType(Me.results(3),String)
        End Get
    End Property

    ''' <summary>
    ''' Index 4. A boxed Integer widens without loss, so an element holding 42 as Integer reads back
    ''' as 42L.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property tmp_NR2LicenseTotalCount() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' Read as a 64-bit Long, unlike the Integer fields around it. Storing it in an
            ' Integer can overflow.
            Return CType(Me.results(4),Long)
        End Get
    End Property

    ''' <summary>
    ''' Index 5, converted the same way as the Integer at index 1.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property tmp_ProductIdNumberOfDigits() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' A numeric string element such as "8" converts to 8; a non-numeric one such as
            ' "eight" makes CType throw InvalidCastException.
            Return CType(Me.results(5),Integer)
        End Get
    End Property

    ''' <summary>
    ''' Index 6 is the highest slot any getter in this class reads, so all seven properties work
    ''' only when the stored array has at least seven elements.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property tmp_SerialNoNumberOfDigits() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Zero and negative values pass straight through; the getter applies no range check of
            ' its own.
            Return CType(Me.results(6),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Result at index 0 is the service's integer status and ErrMsg at index 1 its message. This
''' class only carries them; what each status means is settled elsewhere.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Class EURegistryInfoAndDBInfoCheckCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' This class reads only indexes 0 and 1; any further elements in the stored array are ignored.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Takes results without checking its length or contents. A Nothing or one-element array is
    ''' stored as is and fails only when a getter reaches it after the success check passes.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' MyBase.New must be the first statement in a VB constructor, so Error, Cancelled and
        ' UserState are set before the results array is kept.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Index 0 holds the Integer status; comparing it against particular codes is left to the
    ''' handler.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property Result() As Integer
        Get
            ' When Error is set, the TargetInvocationException raised here carries that exception
            ' as InnerException, so a catch block must unwrap it to see the original failure.
            Me.RaiseExceptionIfNecessary
            ' A Nothing element reads as 0, so a handler that treats 0 as one specific status
            ' cannot tell it from a missing value.
            Return CType(Me.results(0),Integer)
        End Get
    End Property

    ''' <summary>
    ''' Index 1, read independently of Result, so the message is available whatever status came
    ''' back.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ErrMsg() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' May be Nothing when the service sends no message, so guard before calling string
            ' members on it.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

''' <summary>
''' Same two-slot layout as EURegistryInfoAndDBInfoCheckCompletedEventArgs: status at index 0
''' and message at index 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Class ActivationKeyDataAdd_RandomNumberingCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Status at index 0 and message at index 1, the same two-slot layout used by the other
    ''' status-and-message classes below.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Friend scope means code outside this assembly can read these objects but cannot create them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The userState object is passed on unchanged and comes back as UserState, so a handler
        ' can tell overlapping calls apart by the state object it supplied.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' A boxed Short or Byte at index 0 widens to Integer without loss, and a boxed Boolean True
    ''' converts to -1 under VB rules.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property Result() As Integer
        Get
            ' Throws before index 0 is touched, so a failed call stored with a Nothing results
            ' array raises the call's own error here, not NullReferenceException.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property

    ''' <summary>
    ''' Index 1. An element that is already a String is returned as is, and a number is turned into
    ''' its text form by VB conversion.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ErrMsg() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

''' <summary>
''' Same two-slot layout as ActivationKeyDataAdd_RandomNumberingCompletedEventArgs. The two
''' classes are separate types, so a handler written for one cannot be attached to the other's
''' completed event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Class ActivationKeyDataAdd_RandomNumbering2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Same two slots as the RandomNumbering result: status at index 0, message at index 1.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Like the other constructors in these classes, it assigns the array without validation and
    ''' leaves any failure to the getters.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The Error and Cancelled values passed here decide whether each getter below throws
        ' before reading results.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Integer status from index 0, converted with the same VB rules as the other status getters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property Result() As Integer
        Get
            ' A set Error takes precedence and throws TargetInvocationException; otherwise a True
            ' Cancelled throws InvalidOperationException even when results holds complete data.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property

    ''' <summary>
    ''' Message from index 1; an element of Nothing comes back as Nothing.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ErrMsg() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

''' <summary>
''' Extends the status and message pair with two values at indexes 2 and 3. All four must stay
''' in this order to match what the service returns.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Class ActivationKeyDataAdd_RandomNumbering3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Four slots are read here: status at 0, message at 1, a string at 2 and an Integer at 3.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' The array must hold at least four elements for ReturnKeyCount; a two-element array still
    ''' serves Result and ErrMsg.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Status at index 0, read without reference to the values at indexes 2 and 3.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property

    ''' <summary>
    ''' Index 1 text, converted with the same VB string rules as ReturnSerialNoStr.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ErrMsg() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),String)
        End Get
    End Property

    ''' <summary>
    ''' Passed through as the service sends it. This class neither splits nor validates the
    ''' string, and it may be Nothing.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ReturnSerialNoStr() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),String)
        End Get
    End Property

    ''' <summary>
    ''' Index 3 count, read separately from the string at index 2; nothing here checks that the two
    ''' agree.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ReturnKeyCount() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing element gives 0, the same as a real count of zero.
            Return CType(Me.results(3),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Status at index 0, message at index 1, and a row number at index 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Class ActivationKeyDataInDataTable_DoubleCheckCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Three slots: Integer status at 0, message at 1 and a Long at 2.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' The results array needs three elements for p_DoubleRowNo; a shorter one fails only when that
    ''' property is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Index 0 status, read independently of the row number at index 2.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property

    ''' <summary>
    ''' Index 1 message, returned as stored.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ErrMsg() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),String)
        End Get
    End Property

    ''' <summary>
    ''' Index 2 is read as Long, so a boxed Integer such as 7 widens to 7L and either width converts
    ''' without loss.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property p_DoubleRowNo() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' Read as Long. A Nothing element gives 0, so a zero here does not by itself show
            ' that a row was found.
            Return CType(Me.results(2),Long)
        End Get
    End Property
End Class

''' <summary>
''' Status and message, then four values at indexes 2 to 5. The two strings may be Nothing, and
''' the date is nullable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Class SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Six slots: status, message, two strings, an Integer flag and a nullable date at index 5.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Index 5 is the highest slot read, so the array needs six elements for
    ''' StartCertificationDateTime to work.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Status at index 0, read on its own; the other five slots are not consulted.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property

    ''' <summary>
    ''' Message at index 1.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ErrMsg() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),String)
        End Get
    End Property

    ''' <summary>
    ''' Index 2 as String; a boxed number here would come back as its text, for example 12 as "12".
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property p_CertificationID() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),String)
        End Get
    End Property

    ''' <summary>
    ''' Index 3, returned as stored, with Nothing staying Nothing.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property p_LicenseKey() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(3),String)
        End Get
    End Property

    ''' <summary>
    ''' Index 4 as Integer; a boxed Long outside Integer range in this slot throws
    ''' OverflowException.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property p_CertificationFlag() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing element reads as 0. What the flag values mean is not fixed here.
            Return CType(Me.results(4),Integer)
        End Get
    End Property

    ''' <summary>
    ''' An element of Nothing gives a Nullable(Of Date) with HasValue False; reading Value on it
    ''' then throws InvalidOperationException, so test HasValue first.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property StartCertificationDateTime() As System.Nullable(Of Date)
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(5),System.Nullable(Of Date))
        End Get
    End Property
End Class

''' <summary>
''' Indexes 0 to 5 match
''' SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfoCompletedEventArgs, and two more
''' values follow at 6 and 7. Reads of the first six fields carry over between the two result
''' types unchanged.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Class SearchFromActivationData_ProductID_SerialNo_MACAdd_CPUInfo2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Eight slots: the six of the CPUInfo result in the same order, then a Byte at index 6 and a
    ''' nullable date at index 7.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' All eight properties work only when the array holds at least eight elements, though the
    ''' first six still read correctly from a six-element array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Index 0 status, same position and conversion as in the CPUInfo result.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property

    ''' <summary>
    ''' Index 1 message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ErrMsg() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),String)
        End Get
    End Property

    ''' <summary>
    ''' Index 2, the same slot as p_CertificationID in the CPUInfo result, so code moving between
    ''' the two reads the same position.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property p_CertificationID() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),String)
        End Get
    End Property

    ''' <summary>
    ''' Index 3 string, returned unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property p_LicenseKey() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(3),String)
        End Get
    End Property

    ''' <summary>
    ''' Index 4 flag as Integer; an element of Nothing reads as 0.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property p_CertificationFlag() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(4),Integer)
        End Get
    End Property

    ''' <summary>
    ''' Index 5; an element of Nothing gives an empty Nullable rather than Date.MinValue.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property StartCertificationDateTime() As System.Nullable(Of Date)
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(5),System.Nullable(Of Date))
        End Get
    End Property

    ''' <summary>
    ''' Byte range is 0 to 255: an element holding 1 reads as 1, but a boxed Integer 256 or -1 makes
    ''' CType throw OverflowException.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property b_UseExpirationDate() As Byte
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(6),Byte)
        End Get
    End Property

    ''' <summary>
    ''' Index 7, read independently of index 6; nothing in this getter ties the date to the Byte at
    ''' index 6, so either may be set without the other.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property b_ExpirationDate() As System.Nullable(Of Date)
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(7),System.Nullable(Of Date))
        End Get
    End Property
End Class

''' <summary>
''' Status and message, then a Byte at index 2 and a nullable date at index 3. The layout is the
''' same as indexes 0, 1, 6 and 7 of the CPUInfo2 result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Class GetExpirationDateFromKeyRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Four slots: status at 0, message at 1, a Byte at 2 and a nullable date at 3.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Index 3 is the last slot read, so four elements cover every property here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Status at index 0.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property

    ''' <summary>
    ''' Message at index 1.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ErrMsg() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),String)
        End Get
    End Property

    ''' <summary>
    ''' Index 2 as Byte. The same kind of value sits at index 6 in the CPUInfo2 result, so code
    ''' reading both must use each class's own property rather than a shared index.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property b_UseExpirationDate() As Byte
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),Byte)
        End Get
    End Property

    ''' <summary>
    ''' Index 3; check HasValue before Value, since an element of Nothing leaves the Nullable empty.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property b_ExpirationDate() As System.Nullable(Of Date)
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(3),System.Nullable(Of Date))
        End Get
    End Property
End Class

''' <summary>
''' Same positions and types as GetExpirationDateFromKeyRecordCompletedEventArgs, with the last
''' two members named p_ instead of b_. Code shared between the two must map names explicitly,
''' because the two types are unrelated.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Class ActivationKeyTableGetExpirationDateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    ''' <summary>
    ''' Nothing is converted here; each element is cast only when its property is read, so a badly
    ''' typed element surfaces at that read and not at construction.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Status at index 0.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property

    ''' <summary>
    ''' Message at index 1.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ErrMsg() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),String)
        End Get
    End Property

    ''' <summary>
    ''' Index 2 as Byte; an out-of-range boxed value such as 300 throws OverflowException.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property p_UseExpirationDate() As Byte
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),Byte)
        End Get
    End Property

    ''' <summary>
    ''' Index 3; an element of Nothing gives an empty Nullable(Of Date).
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property p_ExpirationDate() As System.Nullable(Of Date)
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(3),System.Nullable(Of Date))
        End Get
    End Property
End Class

''' <summary>
''' Carries only status and message. Any changed date has to be fetched by a separate call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Class ActivationKeyChangeExpirationDateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Only two slots are read, status at 0 and message at 1.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' A two-element array is enough for both getters in this class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Index 0 status. A Double element such as 2.5 is rounded to even under VB conversion, giving
    ''' 2 rather than 3.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property

    ''' <summary>
    ''' Message at index 1.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ErrMsg() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

''' <summary>
''' Status and message, then a string at index 2 and an Integer count at index 3. The string is
''' passed through unparsed.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Class GetProdictIDAndSerialNoByExternalLinkKeyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Four slots: status, message, a string at 2 and an Integer count at 3.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' ReturnProductIDAndSerialNoCount needs a four-element array, while the first two getters work
    ''' with two elements.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Status at index 0.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property

    ''' <summary>
    ''' Message at index 1.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ErrMsg() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),String)
        End Get
    End Property

    ''' <summary>
    ''' Index 2 string, handed back without any parsing.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ReturnProductIDAndSerialNo() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Passed through unchanged and may be Nothing. This class does not relate the
            ' string to the count at index 3.
            Return CType(Me.results(2),String)
        End Get
    End Property

    ''' <summary>
    ''' Index 3 as Integer; a Double 3.5 here rounds to even under VB conversion and reads as 4.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ReturnProductIDAndSerialNoCount() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing element gives 0, so an empty result and a missing value look the same.
            Return CType(Me.results(3),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Status and message, then five strings at indexes 2 to 6 in numeric order. ReturnFreeItem1
''' maps to index 2, and ReturnFreeItem5 to index 6.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Class GetFreeItem1To5ByProductIDAndSerialNoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Seven slots: status, message and five strings.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Each of the seven getters reads its own slot, so one item of Nothing does not affect the
    ''' others.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Status at index 0, independent of the five item slots.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property

    ''' <summary>
    ''' Message at index 1.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ErrMsg() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),String)
        End Get
    End Property

    ''' <summary>
    ''' Item N sits at index N plus 1, so item 1 is index 2 and item 3 is index 4.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ReturnFreeItem1() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Each item may be Nothing rather than an empty string. Guard every one separately
            ' before use.
            Return CType(Me.results(2),String)
        End Get
    End Property

    ''' <summary>
    ''' Index 3, the second item.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ReturnFreeItem2() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(3),String)
        End Get
    End Property

    ''' <summary>
    ''' Index 4, the third item.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ReturnFreeItem3() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(4),String)
        End Get
    End Property

    ''' <summary>
    ''' Index 5, the fourth item.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ReturnFreeItem4() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(5),String)
        End Get
    End Property

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ReturnFreeItem5() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' The last item sits at index 6, so the array must hold seven elements. A shorter
            ' array throws IndexOutOfRangeException only when this property is read.
            Return CType(Me.results(6),String)
        End Get
    End Property
End Class

''' <summary>
''' Two-slot result: Integer status at index 0 and message at index 1, read through the same guarded
''' getters as the other status-and-message classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Class WebActiveCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Only indexes 0 and 1 are read, so elements beyond 1 are ignored.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Stores results unchecked and hands Error, Cancelled and UserState to the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Status at index 0; an element of Nothing becomes 0.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property Result() As Integer
        Get
            ' Throws before the array is read if the call failed or was cancelled.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property

    ''' <summary>
    ''' Message at index 1; an element of Nothing stays Nothing.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ErrMsg() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

''' <summary>
''' Same two-slot layout as WebActiveCompletedEventArgs, but a separate type, so a handler for one
''' completed event cannot be attached to the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Class WebActive2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Holds status at index 0 and message at index 1.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Friend, so only this assembly creates instances.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Status at index 0, cast with VB Integer conversion.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property

    ''' <summary>
    ''' Message at index 1.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ErrMsg() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

''' <summary>
''' Status at index 0 and message at index 1, nothing more.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Class WebRemoveCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' A two-element array is enough for both getters.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Status at index 0; a boxed Long beyond Integer range throws OverflowException.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property

    ''' <summary>
    ''' Message at index 1.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ErrMsg() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

''' <summary>
''' Status and message in slots 0 and 1, with the same guarded reads as the other two-slot classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Class ActivationLog_Put2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    ''' <summary>
    ''' The array is kept unchecked; a short one fails only when a getter reads past its end.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Status at index 0.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property

    ''' <summary>
    ''' Message at index 1.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ErrMsg() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

''' <summary>
''' Index 0 holds a DataSet rather than an Integer status, with the message at index 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Class ActivationKeyTableDataReadCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Two slots: the DataSet and the message.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' CType to DataSet is a reference cast: an element of another type throws
    ''' InvalidCastException, and Nothing comes back as Nothing, so check before reading Tables.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the same DataSet instance on every read, not a copy, so changes made through
            ' one reference are seen by the next reader of this object.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property

    ''' <summary>
    ''' Message at index 1, read separately from the DataSet, so it is available even when Result is
    ''' Nothing.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ErrMsg() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

''' <summary>
''' Same DataSet-and-message layout as ActivationKeyTableDataReadCompletedEventArgs, as a separate
''' type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Class ActivationKeyTableDataReadWithJyokenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' DataSet at index 0; an element of Nothing comes back as Nothing rather than an empty
    ''' DataSet.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property

    ''' <summary>
    ''' Message at index 1.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ErrMsg() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

''' <summary>
''' DataSet at index 0 and message at index 1, as in
''' ActivationKeyTableDataReadWithJyokenCompletedEventArgs, but a distinct type for its own
''' completed event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Class ActivationKeyTableDataReadWithJyoken2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Each read returns the same DataSet reference stored at index 0.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property

    ''' <summary>
    ''' Message at index 1.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ErrMsg() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

''' <summary>
''' DataSet at index 0 and message at index 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Class ActivationDataTableDataReadWithJyokenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' A non-DataSet element at index 0 throws InvalidCastException here, after the success check
    ''' passes.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property

    ''' <summary>
    ''' Message at index 1.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ErrMsg() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

''' <summary>
''' DataSet at index 0 and message at index 1, in the same order as the other DataSet results.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Class ActivationLogTableDataReadWithJyokenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' The DataSet at index 0 is returned by reference, so edits to it persist for later readers of
    ''' this object.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property

    ''' <summary>
    ''' Message at index 1.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ErrMsg() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

''' <summary>
''' Integer status at index 0 and message at index 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Class CheckKeyDataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Status at index 0; a numeric string such as "3" converts to 3 under VB rules.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property

    ''' <summary>
    ''' Message at index 1.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ErrMsg() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

''' <summary>
''' Same two slots as CheckKeyDataCompletedEventArgs, as a separate type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Class CheckKeyData2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Status at index 0.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property

    ''' <summary>
    ''' Message at index 1.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ErrMsg() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

''' <summary>
''' Integer status at index 0 and message at index 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Class KeyRecordCheckCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Status at index 0, read only after the success check passes.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property

    ''' <summary>
    ''' Message at index 1.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ErrMsg() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

''' <summary>
''' Integer status at index 0 and message at index 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Class DataRecordCheckCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Status at index 0; an element of Nothing reads as 0.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property

    ''' <summary>
    ''' Message at index 1.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ErrMsg() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

''' <summary>
''' Integer status at index 0 and message at index 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Class ActivationKeyDataAddCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Status at index 0.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property

    ''' <summary>
    ''' Message at index 1.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ErrMsg() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

''' <summary>
''' Same two-slot layout as ActivationKeyDataAddCompletedEventArgs, as a separate type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Class ActivationKeyDataAdd2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Status at index 0.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property

    ''' <summary>
    ''' Message at index 1.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ErrMsg() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

''' <summary>
''' Same two-slot layout again: Integer status at index 0 and message at index 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
Public Class ActivationKeyDataAdd3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Only indexes 0 and 1 are read.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Status at index 0, with the same VB Integer conversion as the other status getters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property

    ''' <summary>
    ''' Message at index 1; an element of Nothing comes back as Nothing.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public ReadOnly Property ErrMsg() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class
