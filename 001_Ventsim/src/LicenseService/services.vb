' Defines the XML-serialized message types and asynchronous completion arguments for a licensing
' web service. A request and a response both derive from a shared base that carries an array of
' license records. The base's XmlInclude attributes let the serializer recognize either derived
' type where the base type is declared. License holds the per-license details, and its optional
' value fields are Nullable so they can be absent. Each completed-event class exposes the
' service's LicenseResponse through Result, which first surfaces any error or cancellation from
' the asynchronous call.
Imports System.Web.Services.Protocols
Imports System.ComponentModel

Namespace LicenseService
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://vendor.example/licensing/"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Partial Public Class LicenseRequest
    Inherits LicenseRequestResponseBase
    
    ''' <summary>
    ''' Plain string with no IsNullable setting, so XmlSerializer leaves the element out when it is
    ''' Nothing. The same holds for every String field in these classes.
    ''' </summary>
    Private licenseCodeField As String
    
    Private resellerField As String
    
    ''' <summary>
    ''' Backing value for Identifier. Nothing means the request carries no identifier.
    ''' </summary>
    Private identifierField As System.Nullable(Of System.Guid)
    
    Public Property LicenseCode() As String
        Get
            Return Me.licenseCodeField
        End Get
        Set
            Me.licenseCodeField = value
        End Set
    End Property
    
    Public Property Reseller() As String
        Get
            Return Me.resellerField
        End Get
        Set
            Me.resellerField = value
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable:=True writes an unset identifier as an element marked xsi:nil instead of omitting
    ''' it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property Identifier() As System.Nullable(Of System.Guid)
        Get
            Return Me.identifierField
        End Get
        Set
            Me.identifierField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://vendor.example/licensing/"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(LicenseRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(LicenseResponse))>  _
Public MustInherit Partial Class LicenseRequestResponseBase
    
    ''' <summary>
    ''' Shared by requests and responses, so license records travel in the same element in both
    ''' directions. A Nothing array is left out of the XML.
    ''' </summary>
    Private itemsField() As License
    
    ''' <summary>
    ''' Returns and replaces the array reference itself, so changes made to the returned array's
    ''' elements are seen by this object.
    ''' </summary>
    Public Property Items() As License()
        Get
            Return Me.itemsField
        End Get
        Set
            Me.itemsField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://vendor.example/licensing/")>  _
Partial Public Class License
    
    ''' <summary>
    ''' The value-type fields below are wrapped in Nullable, so an unknown value stays distinct from
    ''' zero, False or a default date.
    ''' </summary>
    Private companyField As String
    
    Private computerNameField As String
    
    ''' <summary>
    ''' The DaysActive value. HasValue is False when the service supplied no figure.
    ''' </summary>
    Private daysActiveField As System.Nullable(Of Integer)
    
    Private eMailField As String
    
    ''' <summary>
    ''' A nil Expiry element leaves this without a value instead of DateTime.MinValue.
    ''' </summary>
    Private expiryField As System.Nullable(Of System.DateTime)
    
    Private identifierField As System.Nullable(Of System.Guid)
    
    Private licenseCodeField As String
    
    Private licenseDateField As System.Nullable(Of System.DateTime)
    
    Private versionField As String
    
    Private lastUpdatedField As System.Nullable(Of System.DateTime)
    
    ''' <summary>
    ''' Kept as a raw Nullable(Of Integer) rather than a licenseTypes value. Code converting it must
    ''' check HasValue first, because reading Value on an empty Nullable throws
    ''' InvalidOperationException.
    ''' </summary>
    Private licenseTypeField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Three-state flag: True, False, or no value when the element was nil.
    ''' </summary>
    Private paidField As System.Nullable(Of Boolean)
    
    Private pendingField As System.Nullable(Of Integer)
    
    Private productField As String
    
    Private requestField As System.Nullable(Of Integer)
    
    Private siteField As String
    
    Private statusField As System.Nullable(Of Integer)
    
    Private userNameField As String
    
    ''' <summary>
    ''' Three generic string slots, serialized like the other strings. These types give them no
    ''' particular meaning.
    ''' </summary>
    Private spare1Field As String
    
    Private spare2Field As String
    
    Private spare3Field As String
    
    Private resellerField As String
    
    Public Property Company() As String
        Get
            Return Me.companyField
        End Get
        Set
            Me.companyField = value
        End Set
    End Property
    
    Public Property ComputerName() As String
        Get
            Return Me.computerNameField
        End Get
        Set
            Me.computerNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each IsNullable:=True property in this class writes an empty value as a nil element, so the
    ''' element is always present in the XML for these fields.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property DaysActive() As System.Nullable(Of Integer)
        Get
            Return Me.daysActiveField
        End Get
        Set
            Me.daysActiveField = value
        End Set
    End Property
    
    Public Property EMail() As String
        Get
            Return Me.eMailField
        End Get
        Set
            Me.eMailField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property Expiry() As System.Nullable(Of System.DateTime)
        Get
            Return Me.expiryField
        End Get
        Set
            Me.expiryField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property Identifier() As System.Nullable(Of System.Guid)
        Get
            Return Me.identifierField
        End Get
        Set
            Me.identifierField = value
        End Set
    End Property
    
    Public Property LicenseCode() As String
        Get
            Return Me.licenseCodeField
        End Get
        Set
            Me.licenseCodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property LicenseDate() As System.Nullable(Of System.DateTime)
        Get
            Return Me.licenseDateField
        End Get
        Set
            Me.licenseDateField = value
        End Set
    End Property
    
    Public Property Version() As String
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property LastUpdated() As System.Nullable(Of System.DateTime)
        Get
            Return Me.lastUpdatedField
        End Get
        Set
            Me.lastUpdatedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property LicenseType() As System.Nullable(Of Integer)
        Get
            Return Me.licenseTypeField
        End Get
        Set
            Me.licenseTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property Paid() As System.Nullable(Of Boolean)
        Get
            Return Me.paidField
        End Get
        Set
            Me.paidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property Pending() As System.Nullable(Of Integer)
        Get
            Return Me.pendingField
        End Get
        Set
            Me.pendingField = value
        End Set
    End Property
    
    Public Property Product() As String
        Get
            Return Me.productField
        End Get
        Set
            Me.productField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property Request() As System.Nullable(Of Integer)
        Get
            Return Me.requestField
        End Get
        Set
            Me.requestField = value
        End Set
    End Property
    
    Public Property Site() As String
        Get
            Return Me.siteField
        End Get
        Set
            Me.siteField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property Status() As System.Nullable(Of Integer)
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property UserName() As String
        Get
            Return Me.userNameField
        End Get
        Set
            Me.userNameField = value
        End Set
    End Property
    
    Public Property Spare1() As String
        Get
            Return Me.spare1Field
        End Get
        Set
            Me.spare1Field = value
        End Set
    End Property
    
    Public Property Spare2() As String
        Get
            Return Me.spare2Field
        End Get
        Set
            Me.spare2Field = value
        End Set
    End Property
    
    Public Property Spare3() As String
        Get
            Return Me.spare3Field
        End Get
        Set
            Me.spare3Field = value
        End Set
    End Property
    
    Public Property Reseller() As String
        Get
            Return Me.resellerField
        End Get
        Set
            Me.resellerField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://vendor.example/licensing/")>  _
Partial Public Class LicenseResponse
    Inherits LicenseRequestResponseBase
    
    ''' <summary>
    ''' Messages returned alongside Success. Each string becomes a child element of Errors.
    ''' </summary>
    Private errorsField() As String
    
    ''' <summary>
    ''' Plain Boolean rather than Nullable, so it is always serialized and stays False when the
    ''' deserialized XML lacks it.
    ''' </summary>
    Private successField As Boolean
    
    Public Property Errors() As String()
        Get
            Return Me.errorsField
        End Get
        Set
            Me.errorsField = value
        End Set
    End Property
    
    Public Property Success() As Boolean
        Get
            Return Me.successField
        End Get
        Set
            Me.successField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4016"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetLicenseInformationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the values returned by the asynchronous call. Result reads only the first element.
    ''' </summary>
    Private results() As Object
    
    Public ReadOnly Property Result() As LicenseResponse
        Get
            ' RaiseExceptionIfNecessary throws if the call failed or was cancelled, so a response
            ' is never returned from an unsuccessful call. A TargetInvocationException wrapping
            ' Error, or an InvalidOperationException for cancellation, reaches the caller instead.
            Me.RaiseExceptionIfNecessary
            ' The first result is cast to LicenseResponse. CType throws InvalidCastException if it
            ' holds another type.
            Return CType(Me.results(0),LicenseResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4016"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class RemoveLicenseInformationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Same pattern as the get-information arguments: a failure or cancellation is rethrown before
    ''' the first result is cast.
    ''' </summary>
    Public ReadOnly Property Result() As LicenseResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),LicenseResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4016"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class UpdateLicenseInformationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Same pattern again: reading Result rethrows any error or cancellation before the cast to
    ''' LicenseResponse.
    ''' </summary>
    Public ReadOnly Property Result() As LicenseResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),LicenseResponse)
        End Get
    End Property
End Class

End Namespace
