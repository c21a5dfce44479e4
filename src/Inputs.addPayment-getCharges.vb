' Defines request parameter objects for a SOAP-encoded web service, one class per operation, each
' pairing the api_username and api_password credentials with that operation's own arguments. Every
' class is a plain holder: private backing fields exposed through read/write properties with no
' validation, conversion or side effects, so whatever a caller assigns is exactly what is read
' back. The SoapType attribute on each class places its encoded form in one fixed schema
' namespace, and XmlSerializer built from a SOAP type mapping reads the public properties to write
' the message. A caller creates an instance, sets the properties and then serializes it. All
' fields shown are instance fields, so separate instances never share values.
Option Strict On
Option Explicit On

Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Partial Public Class getChargesInput
    
    ''' <summary>
    ''' Login name for the charges request; it starts as Nothing, and nothing in this class checks
    ''' that it was set or is non-empty before the object is serialized.
    ''' </summary>
    Private api_usernameField As String
    
    ''' <summary>
    ''' The password is kept and returned as the exact string assigned, with no hashing, masking or
    ''' trimming, and it travels in the same object as the username.
    ''' </summary>
    Private api_passwordField As String
    
    ''' <summary>
    ''' Client identifier as free text; unlike addPaymentInput.client it has no SoapElement integer
    ''' tag, so it is encoded as an ordinary string.
    ''' </summary>
    Private clientField As String
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            ' The class carries DebuggerStepThrough, so stepping into this getter, or any accessor
            ' in the class, steps over it rather than stopping inside.
            Return Me.api_usernameField
        End Get
        Set
            ' The setter stores the reference directly; .NET strings are immutable, so nothing the
            ' caller does afterwards can change the stored text.
            Me.api_usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property client() As String
        Get
            Return Me.clientField
        End Get
        Set
            Me.clientField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Partial Public Class getCDRInput
    
    ''' <summary>
    ''' Every request class repeats this credential pair; there is no shared base holding it, so
    ''' credentials must be set on each new instance separately.
    ''' </summary>
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' Start of the record range, held as a raw String with no date type and no parsing, so the
    ''' property passes the text through unchanged.
    ''' </summary>
    Private date_fromField As String
    
    ''' <summary>
    ''' End of the range, handled the same way; nothing here compares it with date_from, so a range
    ''' whose end comes before its start is accepted by this class.
    ''' </summary>
    Private date_toField As String
    
    ''' <summary>
    ''' First of four Boolean filters, together with noanswer, busy and failed. As value types they
    ''' read False on a new instance rather than Nothing, so an unset flag cannot be told apart from
    ''' one deliberately set to False.
    ''' </summary>
    Private answeredField As Boolean
    
    Private noanswerField As Boolean
    
    Private busyField As Boolean
    
    Private failedField As Boolean
    
    ''' <summary>
    ''' Decimal keeps fractional values exact: an assigned -3.5 is read back as exactly -3.5. The
    ''' field defaults to 0 when never set; compare createVoicemailInput.timezone, which is a
    ''' String.
    ''' </summary>
    Private timezoneField As Decimal
    
    ''' <summary>
    ''' calltype, callbilling and account are String filters that stay Nothing unless assigned; the
    ''' class never turns them into empty strings or default values.
    ''' </summary>
    Private calltypeField As String
    
    Private callbillingField As String
    
    Private accountField As String
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property date_from() As String
        Get
            Return Me.date_fromField
        End Get
        Set
            Me.date_fromField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property date_to() As String
        Get
            Return Me.date_toField
        End Get
        Set
            Me.date_toField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property answered() As Boolean
        Get
            Return Me.answeredField
        End Get
        Set
            ' Assignment just overwrites the flag. The four flags are independent, and no rule
            ' here stops all of them being False, or all True, at once.
            Me.answeredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property noanswer() As Boolean
        Get
            Return Me.noanswerField
        End Get
        Set
            Me.noanswerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property busy() As Boolean
        Get
            Return Me.busyField
        End Get
        Set
            Me.busyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property failed() As Boolean
        Get
            Return Me.failedField
        End Get
        Set
            Me.failedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property timezone() As Decimal
        Get
            ' Decimal is a value type, so the getter hands back a copy; changing the returned
            ' value does not touch the stored field.
            Return Me.timezoneField
        End Get
        Set
            Me.timezoneField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property calltype() As String
        Get
            Return Me.calltypeField
        End Get
        Set
            Me.calltypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property callbilling() As String
        Get
            Return Me.callbillingField
        End Get
        Set
            Me.callbillingField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property account() As String
        Get
            Return Me.accountField
        End Get
        Set
            Me.accountField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Partial Public Class getCarriersInput
    
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' Carrier selector as a String; when left Nothing it is simply unset, and this class gives no
    ''' special meaning to an empty value either.
    ''' </summary>
    Private carrierField As String
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property carrier() As String
        Get
            Return Me.carrierField
        End Get
        Set
            Me.carrierField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Partial Public Class getCallTypesInput
    
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' Same three String members as getChargesInput and getCallAccountsInput, but each instance
    ''' keeps its own fields; moving values between these types means setting each property by hand.
    ''' </summary>
    Private clientField As String
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property client() As String
        Get
            Return Me.clientField
        End Get
        Set
            Me.clientField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Partial Public Class getCallerIDFilteringInput
    
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' Filter identifier as a plain String with no type tag, while
    ''' delCallerIDFilteringInput.filtering carries the integer SOAP type. The same text such as
    ''' "15" can be assigned to either.
    ''' </summary>
    Private filteringField As String
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property filtering() As String
        Get
            Return Me.filteringField
        End Get
        Set
            Me.filteringField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Partial Public Class getCallBillingInput
    
    ''' <summary>
    ''' This class takes only credentials and no per-call argument, so a filled instance holds just
    ''' these two login values.
    ''' </summary>
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Partial Public Class getCallbacksInput
    
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' Untagged String here, whereas delCallbackInput.callback is tagged as integer: "12" suits
    ''' both, but "abc" only suits this one's encoded type.
    ''' </summary>
    Private callbackField As String
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property callback() As String
        Get
            Return Me.callbackField
        End Get
        Set
            Me.callbackField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Partial Public Class getCallAccountsInput
    
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' A client value as untagged text, the same shape as in getChargesInput; the class neither
    ''' validates nor normalises it.
    ''' </summary>
    Private clientField As String
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property client() As String
        Get
            Return Me.clientField
        End Get
        Set
            Me.clientField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Partial Public Class getBalanceManagementInput
    
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' Balance-management selector as a plain String; Nothing, empty and arbitrary text are all
    ''' storable, and the setter accepts each without complaint.
    ''' </summary>
    Private balance_managementField As String
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property balance_management() As String
        Get
            Return Me.balance_managementField
        End Get
        Set
            Me.balance_managementField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Partial Public Class getBalanceInput
    
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' A Boolean rather than a String, so only True and False are possible. Unlike the String
    ''' options of createVoicemailInput, there is no third unset state, and a new instance reads
    ''' False.
    ''' </summary>
    Private advancedField As Boolean
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property advanced() As Boolean
        Get
            Return Me.advancedField
        End Get
        Set
            Me.advancedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Partial Public Class getAuthTypesInput
    
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' The selector's property is named type; it is an ordinary String member like the others and
    ''' has no connection to System.Type.
    ''' </summary>
    Private typeField As String
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property type() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Partial Public Class getAllowedCodecsInput
    
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' Codec selector held as free text; the class keeps no list of codecs and checks nothing
    ''' against one.
    ''' </summary>
    Private codecField As String
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property codec() As String
        Get
            Return Me.codecField
        End Get
        Set
            Me.codecField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class delVoicemailInput
    
    ''' <summary>
    ''' The attribute order on this class differs from most of the others, but attribute order has
    ''' no effect; the same SoapType namespace applies.
    ''' </summary>
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' The mailbox number is stored as a String but tagged on its property as XML Schema integer.
    ''' That type is unbounded, so a String can hold any digit sequence without the overflow a
    ''' fixed-width Integer would hit.
    ''' </summary>
    Private mailboxField As String
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property mailbox() As String
        Get
            ' Under Option Strict On, assigning an Integer such as 42 to this String property does
            ' not compile; callers write CStr(42) or 42.ToString().
            Return Me.mailboxField
        End Get
        Set
            Me.mailboxField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Partial Public Class delTimeConditionInput
    
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' Integer-tagged identifier kept as text; leading zeros and spaces are preserved exactly as
    ''' assigned, so "007" stays "007" in the object.
    ''' </summary>
    Private timeconditionField As String
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property timecondition() As String
        Get
            Return Me.timeconditionField
        End Get
        Set
            Me.timeconditionField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class delSubAccountInput
    
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' Sub-account id: String storage with the integer SOAP tag. Nothing in the class checks that
    ''' the text is all digits, so "x1" is stored just as readily as "11".
    ''' </summary>
    Private idField As String
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property id() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class delSIPURIInput
    
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' Tagged as integer even though the name suggests a URI; follow the attribute, not the name,
    ''' when choosing the value to assign.
    ''' </summary>
    Private sipuriField As String
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property sipuri() As String
        Get
            Return Me.sipuriField
        End Get
        Set
            Me.sipuriField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class delRingGroupInput
    
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' Ring-group identifier in the same String-with-integer-tag form used by every del...Input
    ''' class except delMessagesInput's and delVoicemailInput's mailbox, which follow the same
    ''' pattern under a different name.
    ''' </summary>
    Private ringgroupField As String
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property ringgroup() As String
        Get
            Return Me.ringgroupField
        End Get
        Set
            Me.ringgroupField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Partial Public Class delRecordingInput
    
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' Recording identifier; the setter does no conversion, so a caller holding a numeric id must
    ''' turn it into text before assigning it.
    ''' </summary>
    Private recordingField As String
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property recording() As String
        Get
            Return Me.recordingField
        End Get
        Set
            Me.recordingField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Partial Public Class delPhonebookInput
    
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' Shares the name id with delSubAccountInput.id, but the two belong to different types; an
    ''' instance of one cannot be used where the other is expected.
    ''' </summary>
    Private idField As String
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property id() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Partial Public Class delMessagesInput
    
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' Same field name and integer tag as delVoicemailInput.mailbox; the class alone does not show
    ''' how the two operations differ in what they remove.
    ''' </summary>
    Private mailboxField As String
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property mailbox() As String
        Get
            Return Me.mailboxField
        End Get
        Set
            Me.mailboxField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Partial Public Class delIVRInput
    
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' IVR identifier as integer-tagged text; a value of Nothing is stored without error, since the
    ''' setter has no guard.
    ''' </summary>
    Private ivrField As String
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property ivr() As String
        Get
            Return Me.ivrField
        End Get
        Set
            Me.ivrField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Partial Public Class delForwardingInput
    
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' Forwarding identifier; as with every field in this document, the last assignment wins and
    ''' earlier values are not kept.
    ''' </summary>
    Private forwardingField As String
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property forwarding() As String
        Get
            Return Me.forwardingField
        End Get
        Set
            Me.forwardingField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Partial Public Class delDISAInput
    
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' DISA identifier in the integer-tagged String form; any validation of the digits happens
    ''' outside this class.
    ''' </summary>
    Private disaField As String
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property disa() As String
        Get
            Return Me.disaField
        End Get
        Set
            Me.disaField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Partial Public Class delCallerIDFilteringInput
    
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' The integer tag here contrasts with the untagged String in getCallerIDFilteringInput,
    ''' although both properties share the name filtering.
    ''' </summary>
    Private filteringField As String
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property filtering() As String
        Get
            Return Me.filteringField
        End Get
        Set
            Me.filteringField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class delCallbackInput
    
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' Callback identifier with the integer tag; "5" and "05" are different strings here, even
    ''' though they name the same integer value.
    ''' </summary>
    Private callbackField As String
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property callback() As String
        Get
            Return Me.callbackField
        End Get
        Set
            Me.callbackField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Partial Public Class createVoicemailInput
    
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' Mailbox digits, the only integer-tagged member of this class; all the other voicemail
    ''' options are untagged Strings.
    ''' </summary>
    Private digitsField As String
    
    ''' <summary>
    ''' Display name as free text; the class applies no length limit or character filter.
    ''' </summary>
    Private nameField As String
    
    ''' <summary>
    ''' This password is an argument of the voicemail request and is separate from api_password, the
    ''' credential. Both are String, so swapping them by mistake is not caught by the compiler.
    ''' </summary>
    Private passwordField As String
    
    ''' <summary>
    ''' skip_password, attach_message, delete_message, say_time, say_callerid and play_instructions
    ''' are option switches held as Strings, not Booleans, so Nothing, empty and any text are all
    ''' storable; the class does not restrict them to yes or no values.
    ''' </summary>
    Private skip_passwordField As String
    
    ''' <summary>
    ''' E-mail address text; no format check is made, so an address without an "@" is stored as
    ''' given.
    ''' </summary>
    Private emailField As String
    
    Private attach_messageField As String
    
    Private delete_messageField As String
    
    Private say_timeField As String
    
    ''' <summary>
    ''' A String here but a Decimal in getCDRInput, so a value such as -5 must be assigned as "-5"
    ''' in this class and as the number -5D in that one.
    ''' </summary>
    Private timezoneField As String
    
    Private say_calleridField As String
    
    Private play_instructionsField As String
    
    ''' <summary>
    ''' Language selector as free text; it stays Nothing unless assigned, and no default language is
    ''' filled in.
    ''' </summary>
    Private languageField As String
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property digits() As String
        Get
            ' The digits are passed through untouched, so any formatting the caller adds, such as
            ' spaces, remains part of the stored text.
            Return Me.digitsField
        End Get
        Set
            Me.digitsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property password() As String
        Get
            Return Me.passwordField
        End Get
        Set
            ' The setter stores the voicemail password verbatim, including any leading or trailing
            ' spaces.
            Me.passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property skip_password() As String
        Get
            Return Me.skip_passwordField
        End Get
        Set
            Me.skip_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property email() As String
        Get
            Return Me.emailField
        End Get
        Set
            Me.emailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property attach_message() As String
        Get
            Return Me.attach_messageField
        End Get
        Set
            Me.attach_messageField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property delete_message() As String
        Get
            Return Me.delete_messageField
        End Get
        Set
            Me.delete_messageField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property say_time() As String
        Get
            Return Me.say_timeField
        End Get
        Set
            Me.say_timeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property timezone() As String
        Get
            Return Me.timezoneField
        End Get
        Set
            ' Assigning a Decimal directly fails under Option Strict, because numeric-to-String is
            ' a narrowing conversion; convert it explicitly first.
            Me.timezoneField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property say_callerid() As String
        Get
            Return Me.say_calleridField
        End Get
        Set
            Me.say_calleridField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property play_instructions() As String
        Get
            Return Me.play_instructionsField
        End Get
        Set
            Me.play_instructionsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property language() As String
        Get
            Return Me.languageField
        End Get
        Set
            ' The last property of the class; like all the others, it has no change notification,
            ' so setting it affects nothing else.
            Me.languageField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class createSubAccountInput
    
    ''' <summary>
    ''' The widest request class in the document, with credentials plus 21 sub-account settings,
    ''' none of which is required by the class itself.
    ''' </summary>
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' The sub-account's own username, distinct from api_username, the credential; both are plain
    ''' String and both are easy to mix up.
    ''' </summary>
    Private usernameField As String
    
    ''' <summary>
    ''' protocol, auth_type, device_type, lock_international and international_route are the
    ''' integer-tagged members here; the remaining settings are encoded as ordinary strings.
    ''' </summary>
    Private protocolField As String
    
    Private descriptionField As String
    
    Private auth_typeField As String
    
    ''' <summary>
    ''' The sub-account's password, separate from api_password and stored verbatim with no checks on
    ''' length or content.
    ''' </summary>
    Private passwordField As String
    
    ''' <summary>
    ''' IP address text; no parsing into System.Net.IPAddress is done, so malformed text such as
    ''' "1.2.3" is stored as given.
    ''' </summary>
    Private ipField As String
    
    Private device_typeField As String
    
    ''' <summary>
    ''' Caller-ID number as text, which keeps a leading "+" or leading zeros that an integer type
    ''' would drop.
    ''' </summary>
    Private callerid_numberField As String
    
    ''' <summary>
    ''' Integer-tagged switch: a value such as "1" or "0" matches the tag, while "true" would not
    ''' match the integer type, even though the String property accepts it.
    ''' </summary>
    Private lock_internationalField As String
    
    Private international_routeField As String
    
    Private music_on_holdField As String
    
    ''' <summary>
    ''' Codec list as a single String; the class does not split it, so any separator the caller uses
    ''' is kept as given.
    ''' </summary>
    Private allowed_codecsField As String
    
    Private dtmf_modeField As String
    
    Private natField As String
    
    ''' <summary>
    ''' internal_extension, internal_voicemail and internal_dialtime are untagged Strings even when
    ''' they hold numbers, unlike the integer-tagged members above.
    ''' </summary>
    Private internal_extensionField As String
    
    Private internal_voicemailField As String
    
    Private internal_dialtimeField As String
    
    ''' <summary>
    ''' The four reseller_* settings are free-text Strings; leaving them Nothing means unset as far
    ''' as this class is concerned.
    ''' </summary>
    Private reseller_clientField As String
    
    Private reseller_packageField As String
    
    Private reseller_nextbillingField As String
    
    Private reseller_chargesetupField As String
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property username() As String
        Get
            Return Me.usernameField
        End Get
        Set
            Me.usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property protocol() As String
        Get
            ' The getter returns the stored text without converting it to a number, even though
            ' the property is tagged as integer.
            Return Me.protocolField
        End Get
        Set
            Me.protocolField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property auth_type() As String
        Get
            ' As with protocol, the integer tag does not change the property's String type;
            ' callers must read the value as text and parse it themselves.
            Return Me.auth_typeField
        End Get
        Set
            Me.auth_typeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property password() As String
        Get
            Return Me.passwordField
        End Get
        Set
            Me.passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ip() As String
        Get
            Return Me.ipField
        End Get
        Set
            Me.ipField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property device_type() As String
        Get
            Return Me.device_typeField
        End Get
        Set
            Me.device_typeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property callerid_number() As String
        Get
            Return Me.callerid_numberField
        End Get
        Set
            Me.callerid_numberField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property lock_international() As String
        Get
            Return Me.lock_internationalField
        End Get
        Set
            ' The setter accepts Nothing as well as any text; nothing here enforces that the value
            ' is numeric.
            Me.lock_internationalField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property international_route() As String
        Get
            Return Me.international_routeField
        End Get
        Set
            Me.international_routeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property music_on_hold() As String
        Get
            Return Me.music_on_holdField
        End Get
        Set
            Me.music_on_holdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property allowed_codecs() As String
        Get
            Return Me.allowed_codecsField
        End Get
        Set
            ' The codec list is stored as a single opaque String; the class does not break it into
            ' parts, check for duplicates or sort it.
            Me.allowed_codecsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property dtmf_mode() As String
        Get
            Return Me.dtmf_modeField
        End Get
        Set
            Me.dtmf_modeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property nat() As String
        Get
            Return Me.natField
        End Get
        Set
            Me.natField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property internal_extension() As String
        Get
            Return Me.internal_extensionField
        End Get
        Set
            Me.internal_extensionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property internal_voicemail() As String
        Get
            Return Me.internal_voicemailField
        End Get
        Set
            Me.internal_voicemailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property internal_dialtime() As String
        Get
            Return Me.internal_dialtimeField
        End Get
        Set
            Me.internal_dialtimeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property reseller_client() As String
        Get
            Return Me.reseller_clientField
        End Get
        Set
            Me.reseller_clientField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property reseller_package() As String
        Get
            Return Me.reseller_packageField
        End Get
        Set
            Me.reseller_packageField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property reseller_nextbilling() As String
        Get
            Return Me.reseller_nextbillingField
        End Get
        Set
            ' The value is kept as text, not as a date, so its format rests entirely with the
            ' caller.
            Me.reseller_nextbillingField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property reseller_chargesetup() As String
        Get
            Return Me.reseller_chargesetupField
        End Get
        Set
            Me.reseller_chargesetupField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Partial Public Class connectDIDInput
    
    ''' <summary>
    ''' Pairs an identifier with an account and three Decimal amounts. Only the amounts are value
    ''' types, so they read 0 until set, while the String fields read Nothing.
    ''' </summary>
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' The did is an untagged String here and in cancelDIDInput; leading "+" or zeros survive
    ''' because no numeric conversion happens.
    ''' </summary>
    Private didField As String
    
    Private accountField As String
    
    ''' <summary>
    ''' monthly, setup and minute are Decimal, so an amount such as 0.01 is stored exactly, where a
    ''' Double would hold only a binary approximation.
    ''' </summary>
    Private monthlyField As Decimal
    
    Private setupField As Decimal
    
    Private minuteField As Decimal
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property did() As String
        Get
            Return Me.didField
        End Get
        Set
            Me.didField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property account() As String
        Get
            Return Me.accountField
        End Get
        Set
            Me.accountField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property monthly() As Decimal
        Get
            ' Returns a copy of the Decimal; a never-assigned amount comes back as 0, not as a
            ' missing value.
            Return Me.monthlyField
        End Get
        Set
            Me.monthlyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property setup() As Decimal
        Get
            Return Me.setupField
        End Get
        Set
            Me.setupField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property minute() As Decimal
        Get
            Return Me.minuteField
        End Get
        Set
            ' Negative values are accepted; the setter has no range check, so -1.50D is stored as
            ' is.
            Me.minuteField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Partial Public Class addPaymentInput
    
    ''' <summary>
    ''' Credentials plus a payment record. client is integer-tagged here, unlike the untagged client
    ''' in getChargesInput.
    ''' </summary>
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' Client id as integer-tagged text; "42" matches the tag, while a name such as "acme" does
    ''' not, though the String property stores either.
    ''' </summary>
    Private clientField As String
    
    ''' <summary>
    ''' Decimal amount: 19.99 stays exactly 19.99, and a never-set payment reads 0. No sign check is
    ''' made, so a negative amount is stored as well.
    ''' </summary>
    Private paymentField As Decimal
    
    ''' <summary>
    ''' Payment description as free text; Nothing, empty or long values are all stored without
    ''' checks.
    ''' </summary>
    Private descriptionField As String
    
    ''' <summary>
    ''' Boolean test switch, False on a new instance; the class gives it no other effect, only
    ''' storing the value.
    ''' </summary>
    Private testField As Boolean
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property client() As String
        Get
            ' Returns the stored text unchanged; the integer tag affects only the encoded output,
            ' not what this getter returns.
            Return Me.clientField
        End Get
        Set
            Me.clientField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property payment() As Decimal
        Get
            Return Me.paymentField
        End Get
        Set
            ' The setter copies the Decimal into the field; later changes to the caller's variable
            ' do not affect it.
            Me.paymentField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property test() As Boolean
        Get
            Return Me.testField
        End Get
        Set
            ' Overwrites the switch; setting True and then False leaves False, since no history is
            ' kept.
            Me.testField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Partial Public Class cancelDIDInput
    
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' The identifier has no SoapElement tag, unlike the integer-tagged identifiers of the
    ''' del...Input classes, so it is encoded as an ordinary string.
    ''' </summary>
    Private didField As String
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property did() As String
        Get
            ' Returns exactly the text last assigned, or Nothing if the property was never set.
            Return Me.didField
        End Get
        Set
            ' Last setter in the document; like every other, it stores the value with no
            ' validation, event or side effect.
            Me.didField = value
        End Set
    End Property
End Class
