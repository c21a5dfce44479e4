' Each class here holds the parameters for one SOAP request. A caller fills in the properties, and
' XmlSerializer, guided by the SoapTypeAttribute on the class, writes them out in SOAP encoded
' form under the schema namespace that attribute names. Every class starts with the same
' api_username and api_password pair and adds zero or more selector values, and each property just
' reads or writes its own private backing field. No class checks, trims or converts anything, and
' the classes share no state and need no call order. Only getResellerCDRInput has non-String
' members, and their defaults of False and 0 are carried whenever they are left unset.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' Parameters for the reseller CDR request, the widest class here: credentials, a date_from/date_to
''' pair, a client, four Boolean status switches, a Decimal timezone and three more string filters.
''' The same attributes appear on every class below. Serializable lets the runtime's serializers
''' copy all private fields, api_passwordField included. DebuggerStepThrough makes the debugger step
''' over these accessors. DesignerCategory("code") opens the file in the code editor instead of a
''' designer. SoapType puts the XML type into the schema namespace, named after the class because no
''' TypeName is given.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")> _
Public Class getResellerCDRInput

    ''' <summary>
    ''' Login name sent with the request; like every String field here it is Nothing until the
    ''' caller sets it.
    ''' </summary>
    Private api_usernameField As String

    ''' <summary>
    ''' The password is an ordinary String field, so it sits in memory as plain text and goes into
    ''' the serialized request with everything else.
    ''' </summary>
    Private api_passwordField As String

    ''' <summary>
    ''' Start of the date window, held as text rather than DateTime, so nothing here parses or
    ''' checks its format; the string is passed exactly as given.
    ''' </summary>
    Private date_fromField As String

    ''' <summary>
    ''' End of the date window, treated the same way as date_from; nothing here compares the two, so
    ''' a reversed or empty range is sent unchanged.
    ''' </summary>
    Private date_toField As String

    ''' <summary>
    ''' The client is stored as text, but the client property carries SoapElementAttribute with
    ''' DataType "integer", so the element is described as an XML Schema integer. The caller should
    ''' put integer digits here, because the String type itself accepts any text.
    ''' </summary>
    Private clientField As String

    ''' <summary>
    ''' The four Boolean switches that follow are value types, so unlike the strings they are never
    ''' Nothing: an untouched instance carries False for answered, noanswer, busy and failed alike.
    ''' </summary>
    Private answeredField As Boolean

    ''' <summary>
    ''' Same default of False as answered; setting only this switch to True leaves the other three
    ''' False in the request.
    ''' </summary>
    Private noanswerField As Boolean

    ''' <summary>
    ''' Another status switch with the same False default, set independently of the others.
    ''' </summary>
    Private busyField As Boolean

    ''' <summary>
    ''' Last of the four status switches; nothing here requires any of the four to be True, so a
    ''' request can carry all four as False.
    ''' </summary>
    Private failedField As Boolean

    ''' <summary>
    ''' Decimal rather than Double keeps base-10 values exact, so a fractional value such as -3.5 is
    ''' carried digit for digit. Left unset it is 0, which is sent just like an explicit zero.
    ''' </summary>
    Private timezoneField As Decimal

    ''' <summary>
    ''' Free text passed through untouched; no list of allowed values is enforced in this class.
    ''' </summary>
    Private calltypeField As String

    ''' <summary>
    ''' Free text passed through untouched, with the same lack of checks as calltype.
    ''' </summary>
    Private callbillingField As String

    ''' <summary>
    ''' Account selector as a plain String; unlike client it has no schema type override, so it is
    ''' written as an ordinary string element.
    ''' </summary>
    Private accountField As String

    '''<remarks/>
    Public Property api_username() As String
        Get
            ' The getter returns the stored reference as it is, so reading a property that was
            ' never set gives Nothing, not an empty string.
            Return Me.api_usernameField
        End Get
        Set(ByVal value As String)
            ' The setter stores the argument directly with no trimming, so leading or trailing
            ' spaces stay in the serialized value.
            Me.api_usernameField = value
        End Set
    End Property

    '''<remarks/>
    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set(ByVal value As String)
            ' Assigning a new password only overwrites this one field; nothing else in the class
            ' keeps a second reference to the old value.
            Me.api_passwordField = value
        End Set
    End Property

    '''<remarks/>
    Public Property date_from() As String
        Get
            Return Me.date_fromField
        End Get
        Set(ByVal value As String)
            ' Any string is accepted here, for example "2020" or an empty string, because no date
            ' parsing happens in the setter.
            Me.date_fromField = value
        End Set
    End Property

    '''<remarks/>
    Public Property date_to() As String
        Get
            Return Me.date_toField
        End Get
        Set(ByVal value As String)
            Me.date_toField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> _
    Public Property client() As String
        Get
            ' Because the property type is String, the integer schema type only describes the
            ' element. Assigning "42" fits that type, but text that is not digits is not caught by
            ' this getter or setter.
            Return Me.clientField
        End Get
        Set(ByVal value As String)
            Me.clientField = value
        End Set
    End Property

    '''<remarks/>
    Public Property answered() As Boolean
        Get
            ' Returns False until set, matching the Boolean default shared by all four switches.
            Return Me.answeredField
        End Get
        Set(ByVal value As Boolean)
            Me.answeredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property noanswer() As Boolean
        Get
            Return Me.noanswerField
        End Get
        Set(ByVal value As Boolean)
            Me.noanswerField = value
        End Set
    End Property

    '''<remarks/>
    Public Property busy() As Boolean
        Get
            Return Me.busyField
        End Get
        Set(ByVal value As Boolean)
            Me.busyField = value
        End Set
    End Property

    '''<remarks/>
    Public Property failed() As Boolean
        Get
            Return Me.failedField
        End Get
        Set(ByVal value As Boolean)
            Me.failedField = value
        End Set
    End Property

    '''<remarks/>
    Public Property timezone() As Decimal
        Get
            ' Returns the stored Decimal; a value of 0 here cannot be told apart from a timezone
            ' that was never assigned.
            Return Me.timezoneField
        End Get
        Set(ByVal value As Decimal)
            ' Stores any Decimal, negative or with many decimal places; this setter does no range
            ' check.
            Me.timezoneField = value
        End Set
    End Property

    '''<remarks/>
    Public Property calltype() As String
        Get
            Return Me.calltypeField
        End Get
        Set(ByVal value As String)
            ' Stored verbatim; case and spacing are kept exactly as the caller wrote them.
            Me.calltypeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property callbilling() As String
        Get
            Return Me.callbillingField
        End Get
        Set(ByVal value As String)
            Me.callbillingField = value
        End Set
    End Property

    '''<remarks/>
    Public Property account() As String
        Get
            Return Me.accountField
        End Get
        Set(ByVal value As String)
            Me.accountField = value
        End Set
    End Property

End Class

''' <summary>
''' Parameters for the reseller balance request: credentials plus client. This client property has
''' no SoapElementAttribute, so unlike getResellerCDRInput.client it is written as an ordinary
''' string element even when it holds only digits.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")> _
Public Class getResellerBalanceInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private clientField As String

    '''<remarks/>
    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            ' A Set block with no parameter list uses Visual Basic's implicit parameter named
            ' value, typed as the property's type, so it behaves the same as the explicit ByVal
            ' form in getResellerCDRInput.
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

''' <summary>
''' Parameters for the registration status request: credentials plus one account string. The shape
''' matches the account member of getResellerCDRInput, but the XML type is separate and named
''' getRegistrationStatusInput.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")> _
Public Class getRegistrationStatusInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private accountField As String

    '''<remarks/>
    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            ' Like every setter in this file, it stores the value as given and leaves all other
            ' fields of the instance untouched.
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
    Public Property account() As String
        Get
            Return Me.accountField
        End Get
        Set
            Me.accountField = value
        End Set
    End Property
End Class

''' <summary>
''' Parameters for the recordings request: credentials plus a recording string, each stored and
''' returned without change.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")> _
Public Class getRecordingsInput

    Private api_usernameField As String

    Private api_passwordField As String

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
    Public Property recording() As String
        Get
            Return Me.recordingField
        End Get
        Set
            Me.recordingField = value
        End Set
    End Property
End Class

''' <summary>
''' Parameters for the rates request: credentials plus two independent strings, package and query.
''' Either may be left Nothing, since nothing here links or checks them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")> _
Public Class getRatesInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private packageField As String

    Private queryField As String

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
    Public Property package() As String
        Get
            ' Here package is declared without brackets, while getPackagesInput writes [package].
            ' Both spell the same member name, so callers reach it as package in either class.
            Return Me.packageField
        End Get
        Set
            Me.packageField = value
        End Set
    End Property

    '''<remarks/>
    Public Property query() As String
        Get
            Return Me.queryField
        End Get
        Set
            ' The query text is kept exactly as assigned; no escaping happens here, and the
            ' serializer handles any XML encoding.
            Me.queryField = value
        End Set
    End Property
End Class

''' <summary>
''' Parameters for the USA rate-center request: credentials plus a state string. getDIDsUSAInput has
''' the same state member, so a caller can copy state from one to the other, but the two classes are
''' still distinct types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")> _
Public Class getRateCentersUSAInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private stateField As String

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
    Public Property state() As String
        Get
            Return Me.stateField
        End Get
        Set
            Me.stateField = value
        End Set
    End Property
End Class

''' <summary>
''' Parameters for the Canadian rate-center request: credentials plus a province string, mirroring
''' getRateCentersUSAInput with province in place of state.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")> _
Public Class getRateCentersCANInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private provinceField As String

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
    Public Property province() As String
        Get
            Return Me.provinceField
        End Get
        Set
            Me.provinceField = value
        End Set
    End Property
End Class

''' <summary>
''' Parameters for the provinces request carry only the two credential strings; with no selector,
''' requests from different callers differ only by login.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")> _
Public Class getProvincesInput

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

''' <summary>
''' Parameters for the protocols request: credentials plus one protocol string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")> _
Public Class getProtocolsInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private protocolField As String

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
    Public Property protocol() As String
        Get
            Return Me.protocolField
        End Get
        Set
            Me.protocolField = value
        End Set
    End Property
End Class

''' <summary>
''' Parameters for the play-instructions request: credentials plus play_instructions, a String whose
''' XML element keeps the same name, underscore included.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")> _
Public Class getPlayInstructionsInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private play_instructionsField As String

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
    Public Property play_instructions() As String
        Get
            Return Me.play_instructionsField
        End Get
        Set
            Me.play_instructionsField = value
        End Set
    End Property
End Class

''' <summary>
''' Parameters for the phonebook request. Apart from the CDR class, it is the only class with two
''' differently named selectors, phonebook and name; they are independent fields and either can be
''' set alone.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")> _
Public Class getPhonebookInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private phonebookField As String

    Private nameField As String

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
    Public Property phonebook() As String
        Get
            Return Me.phonebookField
        End Get
        Set
            Me.phonebookField = value
        End Set
    End Property

    '''<remarks/>
    Public Property name() As String
        Get
            ' The name property returns nameField and has no link to the class's own type name.
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
End Class

''' <summary>
''' Parameters for the packages request: credentials plus package.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")> _
Public Class getPackagesInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private packageField As String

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
    Public Property [package]() As String
        Get
            ' The brackets make [package] an escaped identifier. The member name is still package,
            ' the same as in getRatesInput, and the serializer uses that name for the element.
            Return Me.packageField
        End Get
        Set
            Me.packageField = value
        End Set
    End Property
End Class

''' <summary>
''' Parameters for the NAT request: credentials plus nat, stored and returned unchanged.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")> _
Public Class getNATInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private natField As String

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
    Public Property nat() As String
        Get
            Return Me.natField
        End Get
        Set
            Me.natField = value
        End Set
    End Property
End Class

''' <summary>
''' Parameters for the music-on-hold request: credentials plus music_on_hold.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")> _
Public Class getMusicOnHoldInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private music_on_holdField As String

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
    Public Property music_on_hold() As String
        Get
            Return Me.music_on_holdField
        End Get
        Set
            Me.music_on_holdField = value
        End Set
    End Property
End Class

''' <summary>
''' Parameters for the getLockInternational request: credentials plus lock_international, held as
''' text rather than a Boolean, so any string is carried.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")> _
Public Class getLockInternationalInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private lock_internationalField As String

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
    Public Property lock_international() As String
        Get
            Return Me.lock_internationalField
        End Get
        Set
            Me.lock_internationalField = value
        End Set
    End Property
End Class

''' <summary>
''' Parameters for the languages request: credentials plus language.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")> _
Public Class getLanguagesInput

    Private api_usernameField As String

    Private api_passwordField As String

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
    Public Property language() As String
        Get
            Return Me.languageField
        End Get
        Set
            Me.languageField = value
        End Set
    End Property
End Class

''' <summary>
''' Parameters for the IVRs request: credentials plus ivr.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")> _
Public Class getIVRsInput

    Private api_usernameField As String

    Private api_passwordField As String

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
    Public Property ivr() As String
        Get
            Return Me.ivrField
        End Get
        Set
            Me.ivrField = value
        End Set
    End Property
End Class

''' <summary>
''' Parameters for the IP request: credentials only, the same shape as getProvincesInput; the two
''' differ only in their XML type name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")> _
Public Class getIPInput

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

''' <summary>
''' Parameters for the international types request: credentials plus type, the same member name that
''' getDIDCountriesInput uses next to country_id.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")> _
Public Class getInternationalTypesInput

    Private api_usernameField As String

    Private api_passwordField As String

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

''' <summary>
''' Parameters for the forwardings request: credentials plus forwarding.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")> _
Public Class getForwardingsInput

    Private api_usernameField As String

    Private api_passwordField As String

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
    Public Property forwarding() As String
        Get
            Return Me.forwardingField
        End Get
        Set
            Me.forwardingField = value
        End Set
    End Property
End Class

''' <summary>
''' Parameters for the DTMF modes request: credentials plus dtmf_mode.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")> _
Public Class getDTMFModesInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private dtmf_modeField As String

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
    Public Property dtmf_mode() As String
        Get
            Return Me.dtmf_modeField
        End Get
        Set
            Me.dtmf_modeField = value
        End Set
    End Property
End Class

''' <summary>
''' Parameters for the DISAs request: credentials plus disa.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")> _
Public Class getDISAsInput

    Private api_usernameField As String

    Private api_passwordField As String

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
    Public Property disa() As String
        Get
            Return Me.disaField
        End Get
        Set
            Me.disaField = value
        End Set
    End Property
End Class

''' <summary>
''' Parameters for the USA DIDs request: credentials plus state and ratecenter. The two strings are
''' independent, so nothing here stops a ratecenter from being sent without a state.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")> _
Public Class getDIDsUSAInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private stateField As String

    Private ratecenterField As String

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
    Public Property state() As String
        Get
            Return Me.stateField
        End Get
        Set
            Me.stateField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ratecenter() As String
        Get
            Return Me.ratecenterField
        End Get
        Set
            ' Stores the rate center text without relating it to state; any pairing rules are left
            ' to the receiver.
            Me.ratecenterField = value
        End Set
    End Property
End Class

''' <summary>
''' Parameters for the international toll-free DIDs request: credentials plus country_id. This
''' class, getDIDsInternationalNationalInput and getDIDsInternationalGeographicInput have identical
''' members, so only the class, and with it the XML type name, tells the three requests apart.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")> _
Public Class getDIDsInternationalTollFreeInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private country_idField As String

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
    Public Property country_id() As String
        Get
            ' country_id has no integer DataType marking, unlike getResellerCDRInput.client, so it
            ' is written as a plain string element.
            Return Me.country_idField
        End Get
        Set
            Me.country_idField = value
        End Set
    End Property
End Class

''' <summary>
''' Same members as the toll-free class; filling in the wrong one of the three sends the same values
''' under a different type name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")> _
Public Class getDIDsInternationalNationalInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private country_idField As String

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
    Public Property country_id() As String
        Get
            Return Me.country_idField
        End Get
        Set
            Me.country_idField = value
        End Set
    End Property
End Class

''' <summary>
''' The third of the three identical international DID classes, differing from the other two only in
''' its type name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")> _
Public Class getDIDsInternationalGeographicInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private country_idField As String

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
    Public Property country_id() As String
        Get
            Return Me.country_idField
        End Get
        Set
            Me.country_idField = value
        End Set
    End Property
End Class

''' <summary>
''' Parameters for the DIDs info request: credentials plus client and did, two independent strings.
''' Here client has no integer schema marking.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")> _
Public Class getDIDsInfoInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private clientField As String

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
    Public Property client() As String
        Get
            Return Me.clientField
        End Get
        Set
            Me.clientField = value
        End Set
    End Property

    '''<remarks/>
    Public Property did() As String
        Get
            Return Me.didField
        End Get
        Set
            ' The did value is stored exactly as given; nothing here checks it against client.
            Me.didField = value
        End Set
    End Property
End Class

''' <summary>
''' Parameters for the Canadian DIDs request: mirrors getDIDsUSAInput with province in place of
''' state, plus ratecenter.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")> _
Public Class getDIDsCANInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private provinceField As String

    Private ratecenterField As String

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
    Public Property province() As String
        Get
            Return Me.provinceField
        End Get
        Set
            Me.provinceField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ratecenter() As String
        Get
            Return Me.ratecenterField
        End Get
        Set
            Me.ratecenterField = value
        End Set
    End Property
End Class

''' <summary>
''' Parameters for the DID countries request: credentials plus country_id and type. country_id
''' matches the three international DID classes, and type also appears on
''' getInternationalTypesInput.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")> _
Public Class getDIDCountriesInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private country_idField As String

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
    Public Property country_id() As String
        Get
            Return Me.country_idField
        End Get
        Set
            Me.country_idField = value
        End Set
    End Property

    '''<remarks/>
    Public Property type() As String
        Get
            ' Returns the type text as stored, or Nothing if it was never set.
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
End Class

''' <summary>
''' Parameters for the device types request: credentials plus device_type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")> _
Public Class getDeviceTypesInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private device_typeField As String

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
    Public Property device_type() As String
        Get
            Return Me.device_typeField
        End Get
        Set
            Me.device_typeField = value
        End Set
    End Property
End Class

''' <summary>
''' Parameters for the deposits request: credentials plus client, written as a plain string element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")> _
Public Class getDepositsInput

    Private api_usernameField As String

    Private api_passwordField As String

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

''' <summary>
''' Parameters for the countries request: credentials plus country, a single free-text selector.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")> _
Public Class getCountriesInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private countryField As String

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
    Public Property country() As String
        Get
            Return Me.countryField
        End Get
        Set
            Me.countryField = value
        End Set
    End Property
End Class

''' <summary>
''' Parameters for the clients request: credentials plus client, with no integer schema marking.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")> _
Public Class getClientsInput

    Private api_usernameField As String

    Private api_passwordField As String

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

''' <summary>
''' Parameters for the client packages request. It has the same three members as getClientsInput,
''' getDepositsInput and getResellerBalanceInput, so the XML type name is the only difference among
''' those four requests.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")> _
Public Class getClientPackagesInput

    Private api_usernameField As String

    Private api_passwordField As String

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
            ' Stores the client text as given; like every setter here it accepts Nothing or an
            ' empty string without complaint.
            Me.clientField = value
        End Set
    End Property
End Class
