' Holds the input parameters for a set of SOAP-encoded service calls, with one class per call.
' Each class is made only of private String fields behind public read/write properties. A caller
' creates an instance, assigns the properties it needs, and passes the object to SOAP
' serialization. That serialization maps the class to a type in the namespace named by
' SoapTypeAttribute and maps each property to an element of the same name. No member validates,
' converts or combines values: every getter returns exactly what its setter stored, and unassigned
' fields stay Nothing. Every class repeats api_username and api_password, so credentials travel
' inside each request object rather than in shared state.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' SoapTypeAttribute takes the SOAP type name from the class name, in the namespace given here, so
''' renaming the class changes the type name the receiving service sees. SerializableAttribute lets
''' runtime serializers copy every private field, both password fields included. DebuggerStepThrough
''' makes the debugger step over these accessors. DesignerCategory("code") keeps the class out of
''' the visual designer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Public Class setSubAccountInput

    ''' <summary>
    ''' Backing store for api_username. Like every field in this file, it starts as Nothing and only
    ''' its own property setter changes it.
    ''' </summary>
    Private api_usernameField As String

    ''' <summary>
    ''' Held as plain String text for the life of the object. Nothing in this class masks it or
    ''' clears it after a request is sent.
    ''' </summary>
    Private api_passwordField As String

    ''' <summary>
    ''' Although the property above this field is tagged as an XML Schema integer, the field keeps
    ''' whatever text the caller assigned, including text that is not digits. No check happens in
    ''' this class.
    ''' </summary>
    Private idField As String

    Private descriptionField As String

    Private auth_typeField As String

    ''' <summary>
    ''' A second password-like value, separate from api_password. Each is written under its own
    ''' element name, so assigning a value to the wrong property sends it under the wrong element.
    ''' </summary>
    Private passwordField As String

    Private ipField As String

    Private device_typeField As String

    Private callerid_numberField As String

    Private lock_internationalField As String

    Private international_routeField As String

    Private music_on_holdField As String

    Private allowed_codecsField As String

    Private dtmf_modeField As String

    Private natField As String

    Private internal_extensionField As String

    Private internal_voicemailField As String

    Private internal_dialtimeField As String

    Private reseller_clientField As String

    Private reseller_packageField As String

    Private reseller_nextbillingField As String

    ''' <summary>
    ''' Last of the twenty-three backing fields in this class. Each one pairs with exactly one
    ''' property below, and no field is read or written anywhere else.
    ''' </summary>
    Private reseller_chargesetupField As String

    ''' <summary>
    ''' The property name, not the field name, becomes the element name on the wire. Renaming
    ''' api_username to follow .NET casing would change the request the service receives.
    ''' </summary>
    Public Property api_username() As String
        Get
            ' Returns the stored reference itself, with no trimming or default substitution, so an
            ' unset property reads back as Nothing.
            Return Me.api_usernameField
        End Get
        Set
            ' Accepts any value, including Nothing or an empty string. No length or format rule is
            ' enforced on assignment.
            Me.api_usernameField = value
        End Set
    End Property

    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property

    ''' <summary>
    ''' DataType "integer" makes the SOAP serializer describe this element as an XML Schema integer
    ''' while the .NET type stays String. A value such as "42" is sent as the text 42, and a value
    ''' such as "abc" is not rejected by any code in this class.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property id() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
        End Set
    End Property

    Public Property description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property

    ''' <summary>
    ''' Integer-typed like id. Because the property is a String, the compiler cannot stop a caller
    ''' from assigning a name or label where a number is expected.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property auth_type() As String
        Get
            Return Me.auth_typeField
        End Get
        Set
            Me.auth_typeField = value
        End Set
    End Property

    ''' <summary>
    ''' Plain string element with no DataType override, so it is encoded as an ordinary string. Any
    ''' characters the caller supplies are kept.
    ''' </summary>
    Public Property password() As String
        Get
            Return Me.passwordField
        End Get
        Set
            Me.passwordField = value
        End Set
    End Property

    ''' <summary>
    ''' No address parsing or format check happens here. Whatever text is stored, with or without
    ''' surrounding spaces, is what gets serialized.
    ''' </summary>
    Public Property ip() As String
        Get
            Return Me.ipField
        End Get
        Set
            Me.ipField = value
        End Set
    End Property

    ''' <summary>
    ''' Integer-typed text. Assigning "2" and assigning "02" give different stored strings, because
    ''' the class never normalizes them to a number.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property device_type() As String
        Get
            Return Me.device_typeField
        End Get
        Set
            Me.device_typeField = value
        End Set
    End Property

    Public Property callerid_number() As String
        Get
            Return Me.callerid_numberField
        End Get
        Set
            Me.callerid_numberField = value
        End Set
    End Property

    ''' <summary>
    ''' Integer-typed text rather than Boolean. A value of "1" is sent as the digits 1, while "true"
    ''' reaches the serializer unchanged as text that is not an integer.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property lock_international() As String
        Get
            Return Me.lock_internationalField
        End Get
        Set
            Me.lock_internationalField = value
        End Set
    End Property

    ''' <summary>
    ''' Fourth integer-typed member of this class (with id, auth_type, device_type, and
    ''' lock_international, five in all). All other members are plain strings.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property international_route() As String
        Get
            Return Me.international_routeField
        End Get
        Set
            Me.international_routeField = value
        End Set
    End Property

    Public Property music_on_hold() As String
        Get
            Return Me.music_on_holdField
        End Get
        Set
            Me.music_on_holdField = value
        End Set
    End Property

    ''' <summary>
    ''' A single String, so any set of values must already be joined into one text value before
    ''' assignment. This class never splits or joins anything.
    ''' </summary>
    Public Property allowed_codecs() As String
        Get
            Return Me.allowed_codecsField
        End Get
        Set
            Me.allowed_codecsField = value
        End Set
    End Property

    Public Property dtmf_mode() As String
        Get
            Return Me.dtmf_modeField
        End Get
        Set
            Me.dtmf_modeField = value
        End Set
    End Property

    Public Property nat() As String
        Get
            Return Me.natField
        End Get
        Set
            Me.natField = value
        End Set
    End Property

    ''' <summary>
    ''' internal_extension, internal_voicemail and internal_dialtime are three independent strings.
    ''' None of them is derived from another, and setting one leaves the others Nothing.
    ''' </summary>
    Public Property internal_extension() As String
        Get
            Return Me.internal_extensionField
        End Get
        Set
            Me.internal_extensionField = value
        End Set
    End Property

    Public Property internal_voicemail() As String
        Get
            Return Me.internal_voicemailField
        End Get
        Set
            Me.internal_voicemailField = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike dialtime in setDIDInfoInput, this member carries no integer DataType. It is therefore
    ''' encoded as a string even when it holds digits.
    ''' </summary>
    Public Property internal_dialtime() As String
        Get
            Return Me.internal_dialtimeField
        End Get
        Set
            Me.internal_dialtimeField = value
        End Set
    End Property

    Public Property reseller_client() As String
        Get
            Return Me.reseller_clientField
        End Get
        Set
            Me.reseller_clientField = value
        End Set
    End Property

    Public Property reseller_package() As String
        Get
            Return Me.reseller_packageField
        End Get
        Set
            Me.reseller_packageField = value
        End Set
    End Property

    Public Property reseller_nextbilling() As String
        Get
            Return Me.reseller_nextbillingField
        End Get
        Set
            Me.reseller_nextbillingField = value
        End Set
    End Property

    ''' <summary>
    ''' Final member of setSubAccountInput. The four reseller_ properties are all plain strings with
    ''' no defaults, so an unassigned one stays Nothing when the object is serialized.
    ''' </summary>
    Public Property reseller_chargesetup() As String
        Get
            Return Me.reseller_chargesetupField
        End Get
        Set
            Me.reseller_chargesetupField = value
        End Set
    End Property
End Class

''' <summary>
''' A smaller request type with five string members and no integer-typed ones, so every element is
''' described as a plain string in the SOAP encoding.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Public Class setSIPURIInput

    Private api_usernameField As String

    Private api_passwordField As String

    ''' <summary>
    ''' sipuri and uri are two distinct elements. No code links them, so setting one leaves the
    ''' other Nothing.
    ''' </summary>
    Private sipuriField As String

    Private uriField As String

    Private descriptionField As String

    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property

    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the sipuri text unchanged; no URI parsing or scheme check is done.
    ''' </summary>
    Public Property sipuri() As String
        Get
            Return Me.sipuriField
        End Get
        Set
            Me.sipuriField = value
        End Set
    End Property

    Public Property uri() As String
        Get
            Return Me.uriField
        End Get
        Set
            Me.uriField = value
        End Set
    End Property

    Public Property description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
End Class

''' <summary>
''' Request type with six string members, none of them integer-typed. Its SOAP type name follows the
''' class name in the same namespace as the other classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Public Class setRingGroupInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private ring_groupField As String

    Private nameField As String

    ''' <summary>
    ''' The whole membership goes in one String. Any list must be combined into a single text by the
    ''' caller, and the value is sent unchanged as one element.
    ''' </summary>
    Private membersField As String

    Private voicemailField As String

    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property

    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property

    Public Property ring_group() As String
        Get
            Return Me.ring_groupField
        End Get
        Set
            Me.ring_groupField = value
        End Set
    End Property

    ''' <summary>
    ''' The lower-case property name is used verbatim as the element name, so its case matters on
    ''' the wire even though Visual Basic itself ignores case.
    ''' </summary>
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property

    Public Property members() As String
        Get
            Return Me.membersField
        End Get
        Set
            Me.membersField = value
        End Set
    End Property

    Public Property voicemail() As String
        Get
            Return Me.voicemailField
        End Get
        Set
            Me.voicemailField = value
        End Set
    End Property
End Class

''' <summary>
''' Request type with eight members. Only number carries an integer DataType; callerid and the rest
''' stay plain strings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Public Class setPhonebookInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private phonebookField As String

    Private speed_dialField As String

    Private nameField As String

    Private numberField As String

    Private calleridField As String

    Private noteField As String

    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property

    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property

    Public Property phonebook() As String
        Get
            Return Me.phonebookField
        End Get
        Set
            Me.phonebookField = value
        End Set
    End Property

    Public Property speed_dial() As String
        Get
            Return Me.speed_dialField
        End Get
        Set
            Me.speed_dialField = value
        End Set
    End Property

    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property

    ''' <summary>
    ''' Integer-typed, so a value with a leading plus sign or spaces, such as "+1 555", is still
    ''' accepted by the setter but does not fit the declared integer schema type.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property number() As String
        Get
            Return Me.numberField
        End Get
        Set
            Me.numberField = value
        End Set
    End Property

    ''' <summary>
    ''' A plain string element, unlike number above. Values here are encoded as text whether or not
    ''' they contain only digits.
    ''' </summary>
    Public Property callerid() As String
        Get
            Return Me.calleridField
        End Get
        Set
            Me.calleridField = value
        End Set
    End Property

    Public Property note() As String
        Get
            Return Me.noteField
        End Get
        Set
            Me.noteField = value
        End Set
    End Property
End Class

''' <summary>
''' Request type with nine members, three of them integer-typed: recording, timeout and
''' voicemailsetup.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Public Class setIVRInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private ivrField As String

    Private nameField As String

    Private recordingField As String

    Private timeoutField As String

    Private languageField As String

    Private voicemailsetupField As String

    ''' <summary>
    ''' Whatever combined text the caller builds is stored as-is and sent as one element. The class
    ''' imposes no format on it.
    ''' </summary>
    Private choicesField As String

    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property

    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property

    Public Property ivr() As String
        Get
            Return Me.ivrField
        End Get
        Set
            Me.ivrField = value
        End Set
    End Property

    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property

    ''' <summary>
    ''' Integer-typed, so it is expected to be a numeric identifier in text form. The class accepts
    ''' any string, and the value is not checked against anything.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property recording() As String
        Get
            Return Me.recordingField
        End Get
        Set
            Me.recordingField = value
        End Set
    End Property

    ''' <summary>
    ''' Held as text. A value like "30" is serialized as 30 with no unit conversion, so the unit is
    ''' whatever the receiver expects.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property timeout() As String
        Get
            Return Me.timeoutField
        End Get
        Set
            Me.timeoutField = value
        End Set
    End Property

    ''' <summary>
    ''' Plain string with no restriction on length or code set.
    ''' </summary>
    Public Property language() As String
        Get
            Return Me.languageField
        End Get
        Set
            Me.languageField = value
        End Set
    End Property

    ''' <summary>
    ''' Third integer-typed member here. Like the others, a blank string is stored as blank rather
    ''' than as zero.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property voicemailsetup() As String
        Get
            Return Me.voicemailsetupField
        End Get
        Set
            Me.voicemailsetupField = value
        End Set
    End Property

    Public Property choices() As String
        Get
            Return Me.choicesField
        End Get
        Set
            Me.choicesField = value
        End Set
    End Property
End Class

''' <summary>
''' Request type with six members, all plain strings. phone_number and callerid_override are sent as
''' text even when they hold digits only.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Public Class setForwardingInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private forwardingField As String

    Private phone_numberField As String

    Private callerid_overrideField As String

    Private descriptionField As String

    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property

    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property

    Public Property forwarding() As String
        Get
            Return Me.forwardingField
        End Get
        Set
            Me.forwardingField = value
        End Set
    End Property

    Public Property phone_number() As String
        Get
            Return Me.phone_numberField
        End Get
        Set
            Me.phone_numberField = value
        End Set
    End Property

    ''' <summary>
    ''' The same member name appears in setDISAInput. Each class serializes it under its own SOAP
    ''' type, so the two are never shared or linked.
    ''' </summary>
    Public Property callerid_override() As String
        Get
            Return Me.callerid_overrideField
        End Get
        Set
            Me.callerid_overrideField = value
        End Set
    End Property

    Public Property description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
End Class

''' <summary>
''' Request type with seven members. pin and digit_timeout are integer-typed; the rest are plain
''' strings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Public Class setDISAInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private disaField As String

    Private nameField As String

    Private pinField As String

    Private digit_timeoutField As String

    Private callerid_overrideField As String

    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property

    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property

    Public Property disa() As String
        Get
            Return Me.disaField
        End Get
        Set
            Me.disaField = value
        End Set
    End Property

    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property

    ''' <summary>
    ''' A PIN with leading zeros, such as "0042", is kept as that exact text by this class. Whether
    ''' the zeros survive depends on the receiver reading it as an integer, since an integer value
    ''' of 0042 equals 42.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property pin() As String
        Get
            Return Me.pinField
        End Get
        Set
            Me.pinField = value
        End Set
    End Property

    ''' <summary>
    ''' Integer-typed text, carried unchanged like timeout in setIVRInput. The class applies no
    ''' lower or upper bound.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property digit_timeout() As String
        Get
            Return Me.digit_timeoutField
        End Get
        Set
            Me.digit_timeoutField = value
        End Set
    End Property

    Public Property callerid_override() As String
        Get
            Return Me.callerid_overrideField
        End Get
        Set
            Me.callerid_overrideField = value
        End Set
    End Property
End Class

''' <summary>
''' Request type with only four members: the two credentials plus did and voicemail.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Public Class setDIDVoicemailInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private didField As String

    Private voicemailField As String

    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property

    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property

    ''' <summary>
    ''' did is a plain string in this class. A value with dashes or spaces is kept exactly as given.
    ''' </summary>
    Public Property did() As String
        Get
            Return Me.didField
        End Get
        Set
            Me.didField = value
        End Set
    End Property

    Public Property voicemail() As String
        Get
            Return Me.voicemailField
        End Get
        Set
            Me.voicemailField = value
        End Set
    End Property
End Class

''' <summary>
''' Same four-member shape as setDIDVoicemailInput, with routing in place of voicemail. Each class
''' remains a separate SOAP type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Public Class setDIDRoutingInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private didField As String

    Private routingField As String

    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property

    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property

    Public Property did() As String
        Get
            Return Me.didField
        End Get
        Set
            Me.didField = value
        End Set
    End Property

    ''' <summary>
    ''' Routing is one free-form string. Any structured target has to be encoded into text by the
    ''' caller before assignment.
    ''' </summary>
    Public Property routing() As String
        Get
            Return Me.routingField
        End Get
        Set
            Me.routingField = value
        End Set
    End Property
End Class

''' <summary>
''' Four members, of which only pop is integer-typed.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Public Class setDIDPOPInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private didField As String

    Private popField As String

    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property

    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property

    Public Property did() As String
        Get
            Return Me.didField
        End Get
        Set
            Me.didField = value
        End Set
    End Property

    ''' <summary>
    ''' Same integer DataType as pop in setDIDInfoInput. Values assigned here and there are encoded
    ''' identically, but the two objects share no state.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property pop() As String
        Get
            Return Me.popField
        End Get
        Set
            Me.popField = value
        End Set
    End Property
End Class

''' <summary>
''' The largest DID request type here, with thirteen members. pop, dialtime and cnam are
''' integer-typed; routing, the failover targets, voicemail, callerid_prefix and note are plain
''' strings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Public Class setDIDInfoInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private didField As String

    Private routingField As String

    Private failover_busyField As String

    Private failover_unreachableField As String

    Private failover_noanswerField As String

    Private voicemailField As String

    Private popField As String

    Private dialtimeField As String

    Private cnamField As String

    Private callerid_prefixField As String

    Private noteField As String

    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property

    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property

    Public Property did() As String
        Get
            Return Me.didField
        End Get
        Set
            Me.didField = value
        End Set
    End Property

    Public Property routing() As String
        Get
            Return Me.routingField
        End Get
        Set
            Me.routingField = value
        End Set
    End Property

    ''' <summary>
    ''' The three failover properties are independent strings with no fallback between them. A null
    ''' failover_busy is not filled from routing or from any other member.
    ''' </summary>
    Public Property failover_busy() As String
        Get
            Return Me.failover_busyField
        End Get
        Set
            Me.failover_busyField = value
        End Set
    End Property

    Public Property failover_unreachable() As String
        Get
            Return Me.failover_unreachableField
        End Get
        Set
            Me.failover_unreachableField = value
        End Set
    End Property

    Public Property failover_noanswer() As String
        Get
            Return Me.failover_noanswerField
        End Get
        Set
            Me.failover_noanswerField = value
        End Set
    End Property

    Public Property voicemail() As String
        Get
            Return Me.voicemailField
        End Get
        Set
            Me.voicemailField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property pop() As String
        Get
            Return Me.popField
        End Get
        Set
            Me.popField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property dialtime() As String
        Get
            Return Me.dialtimeField
        End Get
        Set
            Me.dialtimeField = value
        End Set
    End Property

    ''' <summary>
    ''' cnam is integer-typed while callerid_prefix below is a plain string. Values meant for one
    ''' should not be moved to the other without regard to the encoding.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property cnam() As String
        Get
            Return Me.cnamField
        End Get
        Set
            Me.cnamField = value
        End Set
    End Property

    Public Property callerid_prefix() As String
        Get
            Return Me.callerid_prefixField
        End Get
        Set
            Me.callerid_prefixField = value
        End Set
    End Property

    Public Property note() As String
        Get
            Return Me.noteField
        End Get
        Set
            Me.noteField = value
        End Set
    End Property
End Class

''' <summary>
''' Request type with fifteen members. client and balance_management are integer-typed; every
''' address and contact field is a plain string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Public Class setClientInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private clientField As String

    Private emailField As String

    Private passwordField As String

    Private companyField As String

    Private firstnameField As String

    Private lastnameField As String

    Private addressField As String

    Private cityField As String

    Private stateField As String

    Private countryField As String

    Private zipField As String

    Private phone_numberField As String

    Private balance_managementField As String

    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property

    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property

    ''' <summary>
    ''' Integer-typed identifier held as text. An empty string stays empty and is not turned into 0
    ''' by this class.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property client() As String
        Get
            Return Me.clientField
        End Get
        Set
            Me.clientField = value
        End Set
    End Property

    Public Property email() As String
        Get
            Return Me.emailField
        End Get
        Set
            Me.emailField = value
        End Set
    End Property

    ''' <summary>
    ''' Like the password in setSubAccountInput, it is kept apart from api_password and is written
    ''' under its own element.
    ''' </summary>
    Public Property password() As String
        Get
            Return Me.passwordField
        End Get
        Set
            Me.passwordField = value
        End Set
    End Property

    Public Property company() As String
        Get
            Return Me.companyField
        End Get
        Set
            Me.companyField = value
        End Set
    End Property

    Public Property firstname() As String
        Get
            Return Me.firstnameField
        End Get
        Set
            Me.firstnameField = value
        End Set
    End Property

    Public Property lastname() As String
        Get
            Return Me.lastnameField
        End Get
        Set
            Me.lastnameField = value
        End Set
    End Property

    Public Property address() As String
        Get
            Return Me.addressField
        End Get
        Set
            Me.addressField = value
        End Set
    End Property

    Public Property city() As String
        Get
            Return Me.cityField
        End Get
        Set
            Me.cityField = value
        End Set
    End Property

    ''' <summary>
    ''' state, country and zip are free text with no lookup or validation, so any abbreviation or
    ''' spelling the caller uses is sent as-is.
    ''' </summary>
    Public Property state() As String
        Get
            Return Me.stateField
        End Get
        Set
            Me.stateField = value
        End Set
    End Property

    Public Property country() As String
        Get
            Return Me.countryField
        End Get
        Set
            Me.countryField = value
        End Set
    End Property

    Public Property zip() As String
        Get
            Return Me.zipField
        End Get
        Set
            Me.zipField = value
        End Set
    End Property

    Public Property phone_number() As String
        Get
            Return Me.phone_numberField
        End Get
        Set
            Me.phone_numberField = value
        End Set
    End Property

    ''' <summary>
    ''' Last member of setClientInput, and the second integer-typed one after client.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property balance_management() As String
        Get
            Return Me.balance_managementField
        End Get
        Set
            Me.balance_managementField = value
        End Set
    End Property
End Class

''' <summary>
''' Request type with ten plain-string members and no integer DataType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Public Class setCallerIDFilteringInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private filterField As String

    Private calleridField As String

    Private didField As String

    Private routingField As String

    ''' <summary>
    ''' Declared in a different order than in setDIDInfoInput (unreachable before busy). Each value
    ''' is still written under its own property name, so the order of declaration does not mix up
    ''' the values.
    ''' </summary>
    Private failover_unreachableField As String

    Private failover_busyField As String

    Private failover_noanswerField As String

    Private noteField As String

    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property

    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property

    ''' <summary>
    ''' filter is a plain string here, even though identifiers elsewhere in this file, such as
    ''' client, are integer-typed.
    ''' </summary>
    Public Property filter() As String
        Get
            Return Me.filterField
        End Get
        Set
            Me.filterField = value
        End Set
    End Property

    Public Property callerid() As String
        Get
            Return Me.calleridField
        End Get
        Set
            Me.calleridField = value
        End Set
    End Property

    Public Property did() As String
        Get
            Return Me.didField
        End Get
        Set
            Me.didField = value
        End Set
    End Property

    Public Property routing() As String
        Get
            Return Me.routingField
        End Get
        Set
            Me.routingField = value
        End Set
    End Property

    Public Property failover_unreachable() As String
        Get
            Return Me.failover_unreachableField
        End Get
        Set
            Me.failover_unreachableField = value
        End Set
    End Property

    Public Property failover_busy() As String
        Get
            Return Me.failover_busyField
        End Get
        Set
            Me.failover_busyField = value
        End Set
    End Property

    Public Property failover_noanswer() As String
        Get
            Return Me.failover_noanswerField
        End Get
        Set
            Me.failover_noanswerField = value
        End Set
    End Property

    Public Property note() As String
        Get
            Return Me.noteField
        End Get
        Set
            Me.noteField = value
        End Set
    End Property
End Class

''' <summary>
''' Request type with nine members. number, delay_before, response_timeout and digit_timeout are
''' integer-typed; callerid_number stays a plain string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Public Class setCallbackInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private callbackField As String

    Private descriptionField As String

    Private numberField As String

    Private delay_beforeField As String

    Private response_timeoutField As String

    Private digit_timeoutField As String

    Private callerid_numberField As String

    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property

    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property

    Public Property callback() As String
        Get
            Return Me.callbackField
        End Get
        Set
            Me.callbackField = value
        End Set
    End Property

    Public Property description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property number() As String
        Get
            Return Me.numberField
        End Get
        Set
            Me.numberField = value
        End Set
    End Property

    ''' <summary>
    ''' delay_before, response_timeout and digit_timeout are three separate integer-typed values.
    ''' The class does not check that any one is smaller than another.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property delay_before() As String
        Get
            Return Me.delay_beforeField
        End Get
        Set
            Me.delay_beforeField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property response_timeout() As String
        Get
            Return Me.response_timeoutField
        End Get
        Set
            Me.response_timeoutField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property digit_timeout() As String
        Get
            Return Me.digit_timeoutField
        End Get
        Set
            Me.digit_timeoutField = value
        End Set
    End Property

    ''' <summary>
    ''' Plain string, unlike number above, so the same digits assigned here are encoded as text
    ''' rather than as an integer.
    ''' </summary>
    Public Property callerid_number() As String
        Get
            Return Me.callerid_numberField
        End Get
        Set
            Me.callerid_numberField = value
        End Set
    End Property
End Class

''' <summary>
''' Same four-member shape as searchTollFreeUSAInput and searchTollFreeCanUSInput. Each is its own
''' SOAP type, though, so an instance of one cannot stand in for another without copying the values
''' across.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Public Class searchVanityInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private typeField As String

    Private queryField As String

    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property

    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property

    ''' <summary>
    ''' type and query are both free text. This class keeps no list of allowed type values.
    ''' </summary>
    Public Property type() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property

    Public Property query() As String
        Get
            Return Me.queryField
        End Get
        Set
            Me.queryField = value
        End Set
    End Property
End Class

''' <summary>
''' Shares its members with searchVanityInput. Only the class name, and therefore the SOAP type
''' name, differs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Public Class searchTollFreeUSAInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private typeField As String

    Private queryField As String

    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property

    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property

    Public Property type() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property

    Public Property query() As String
        Get
            Return Me.queryField
        End Get
        Set
            Me.queryField = value
        End Set
    End Property
End Class

''' <summary>
''' Third class with the type and query pair. Keeping the property names identical across the three
''' keeps their element names identical too.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Public Class searchTollFreeCanUSInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private typeField As String

    Private queryField As String

    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property

    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property

    Public Property type() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property

    Public Property query() As String
        Get
            Return Me.queryField
        End Get
        Set
            Me.queryField = value
        End Set
    End Property
End Class

''' <summary>
''' Search request type with five plain-string members. It adds state to the type and query pair.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Public Class searchDIDsUSAInput

    Private api_usernameField As String

    Private api_passwordField As String

    ''' <summary>
    ''' Free-text state value, sent unchanged. No code here maps names to codes.
    ''' </summary>
    Private stateField As String

    Private typeField As String

    Private queryField As String

    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property

    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property

    Public Property state() As String
        Get
            Return Me.stateField
        End Get
        Set
            Me.stateField = value
        End Set
    End Property

    Public Property type() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property

    Public Property query() As String
        Get
            Return Me.queryField
        End Get
        Set
            Me.queryField = value
        End Set
    End Property
End Class

''' <summary>
''' Mirrors searchDIDsUSAInput with province in place of state. Because the element name comes from
''' the property, a value assigned here is written as province, never as state.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema")>  _
Public Class searchDIDsCANInput

    Private api_usernameField As String

    Private api_passwordField As String

    Private provinceField As String

    Private typeField As String

    Private queryField As String

    Public Property api_username() As String
        Get
            Return Me.api_usernameField
        End Get
        Set
            Me.api_usernameField = value
        End Set
    End Property

    Public Property api_password() As String
        Get
            Return Me.api_passwordField
        End Get
        Set
            Me.api_passwordField = value
        End Set
    End Property

    Public Property province() As String
        Get
            Return Me.provinceField
        End Get
        Set
            Me.provinceField = value
        End Set
    End Property

    Public Property type() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property

    ''' <summary>
    ''' Last property in the file. Like every other one, it stores and returns the caller's text
    ''' without change.
    ''' </summary>
    Public Property query() As String
        Get
            Return Me.queryField
        End Get
        Set
            Me.queryField = value
        End Set
    End Property
End Class
