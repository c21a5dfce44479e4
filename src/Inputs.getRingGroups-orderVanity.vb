' Defines plain request objects for SOAP calls under one shared schema namespace. Each class keeps
' the API username and password plus that call's own values in private String or Boolean fields,
' and exposes each through a get/set property that stores and returns the value with no checks,
' conversion or derived state. XmlSerializer works through those public properties, so whatever is
' assigned is exactly what gets encoded. The order-style classes share one routing and billing
' shape and differ only in how the number is chosen (did, digits, or location_id with quantity),
' whether carrier or billing_type exists, how cnam and test are typed. The get-style classes hold
' the credential pair and at most one extra value. Option Strict Off allows implicit narrowing
' conversions when assigning to these properties.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class orderVanityInput
    Inherits Object
    
    ''' <summary>
    ''' Username half of the credential pair. Every class in this document declares its own copy of
    ''' this field, so credentials must be set again on each new request object.
    ''' </summary>
    Private api_usernameField As String
    
    ''' <summary>
    ''' Password that goes with api_username. Like every field here, it stays Nothing until assigned
    ''' and is returned unchanged by its getter.
    ''' </summary>
    Private api_passwordField As String
    
    ''' <summary>
    ''' Number for this order, held as a String with no DataType on its property. It is written as
    ''' xsd:string, so leading zeros or a plus sign are carried through as typed.
    ''' </summary>
    Private didField As String
    
    ''' <summary>
    ''' Primary routing value as free text. No format is enforced here, so any string, including an
    ''' empty one, is accepted and serialized as given.
    ''' </summary>
    Private routingField As String
    
    ''' <summary>
    ''' The three failover fields are independent of each other and of routing. Any of them can be
    ''' left as Nothing, and nothing requires their values to differ.
    ''' </summary>
    Private failover_busyField As String
    
    ''' <summary>
    ''' Failover value for the unreachable case. Same storage rules as failover_busy: a plain string
    ''' with no validation.
    ''' </summary>
    Private failover_unreachableField As String
    
    ''' <summary>
    ''' Failover value for the no-answer case. The property carries no DataType, so this is written
    ''' as xsd:string.
    ''' </summary>
    Private failover_noanswerField As String
    
    ''' <summary>
    ''' Kept as text even if it holds only digits. Its property has no integer marking, unlike pop
    ''' and dialtime beside it.
    ''' </summary>
    Private voicemailField As String
    
    ''' <summary>
    ''' Backing string for pop, whose property is marked DataType integer. A String is used because
    ''' xsd:integer is unbounded and has no fixed-size numeric counterpart.
    ''' </summary>
    Private popField As String
    
    ''' <summary>
    ''' Integer-typed like pop. "45" is a valid xsd:integer lexical value, while "45s" or "4.5" is
    ''' not. Nothing in this class checks that before serialization.
    ''' </summary>
    Private dialtimeField As String
    
    ''' <summary>
    ''' In this class, orderTollFreeInput and orderDIDInput, cnam is marked integer.
    ''' orderDIDVirtualInput and the three international order classes declare cnam as a plain
    ''' string instead.
    ''' </summary>
    Private cnamField As String
    
    ''' <summary>
    ''' Free-text prefix with no DataType. It is stored and returned as the same reference that was
    ''' assigned.
    ''' </summary>
    Private callerid_prefixField As String
    
    ''' <summary>
    ''' Plain text note. Empty string and Nothing stay distinct because the setter does no
    ''' normalisation.
    ''' </summary>
    Private noteField As String
    
    ''' <summary>
    ''' Only this class declares carrier. Its property is integer-typed, so a value like "2" fits
    ''' the schema type and "two" does not.
    ''' </summary>
    Private carrierField As String
    
    ''' <summary>
    ''' Account value as text. The get-style getSubAccountsInput class also has an account field
    ''' with the same plain-string typing.
    ''' </summary>
    Private accountField As String
    
    ''' <summary>
    ''' monthly, setup and minute carry no DataType. Any text, including decimals or an empty
    ''' string, is written unchanged as xsd:string.
    ''' </summary>
    Private monthlyField As String
    
    ''' <summary>
    ''' Same plain-string treatment as monthly. No default is supplied, so an unset value remains
    ''' Nothing.
    ''' </summary>
    Private setupField As String
    
    ''' <summary>
    ''' Plain string like monthly and setup. It has no integer marking, so a value such as "0.01" is
    ''' not constrained by the schema typing declared here.
    ''' </summary>
    Private minuteField As String
    
    ''' <summary>
    ''' Boolean in this class, so an instance that never sets test reads as False. In
    ''' orderDIDVirtualInput and the international order classes, test is an integer-typed String
    ''' that starts as Nothing.
    ''' </summary>
    Private testField As Boolean
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            ' Returns the stored reference directly. The serializer reads each public read/write
            ' property through getters like this when it encodes the request.
            Return Me.api_usernameField
        End Get
        Set
            ' Stores the value with no validation or copy. XmlSerializer also uses setters like
            ' this when it fills an instance from XML.
            Me.api_usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property api_password() As String
        Get
            ' Returns the password exactly as last assigned, or Nothing if it was never set.
            Return Me.api_passwordField
        End Get
        Set
            ' No trimming or length check, so surrounding whitespace in the assigned value is kept
            ' and sent.
            Me.api_passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property did() As String
        Get
            Return Me.didField
        End Get
        Set
            ' Accepts any string. Formatting of the number is left entirely to the caller.
            Me.didField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property routing() As String
        Get
            Return Me.routingField
        End Get
        Set
            ' Overwrites any previous routing value. There is no change notification, so other
            ' objects holding this instance just see the new value on their next read.
            Me.routingField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property failover_busy() As String
        Get
            Return Me.failover_busyField
        End Get
        Set
            ' Independent of the other two failover setters. Setting one never touches the others.
            Me.failover_busyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property failover_unreachable() As String
        Get
            Return Me.failover_unreachableField
        End Get
        Set
            Me.failover_unreachableField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property failover_noanswer() As String
        Get
            Return Me.failover_noanswerField
        End Get
        Set
            Me.failover_noanswerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property voicemail() As String
        Get
            Return Me.voicemailField
        End Get
        Set
            Me.voicemailField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property pop() As String
        Get
            ' Returns the raw string with no parsing. A non-numeric value assigned here is carried
            ' as-is until the message is encoded.
            Return Me.popField
        End Get
        Set
            ' Under Option Strict Off an Integer such as 3 can be assigned directly and is
            ' implicitly converted to the string "3" before it is stored.
            Me.popField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property dialtime() As String
        Get
            Return Me.dialtimeField
        End Get
        Set
            ' Same implicit conversion applies: assigning 30 stores "30", which satisfies the
            ' integer marking on this property.
            Me.dialtimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property cnam() As String
        Get
            ' Returns the integer-typed cnam text. A value like "1" fits the marking, while "yes"
            ' would not be a valid xsd:integer.
            Return Me.cnamField
        End Get
        Set
            ' No check ties cnam to callerid_prefix or any other field. Each setter stands alone.
            Me.cnamField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property callerid_prefix() As String
        Get
            Return Me.callerid_prefixField
        End Get
        Set
            Me.callerid_prefixField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property note() As String
        Get
            Return Me.noteField
        End Get
        Set
            Me.noteField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property carrier() As String
        Get
            ' Getter for the only carrier member in this document. It returns Nothing until a
            ' value is assigned.
            Return Me.carrierField
        End Get
        Set
            ' Stores carrier text. Assigning an Integer works because Option Strict Off converts
            ' it to String implicitly.
            Me.carrierField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property account() As String
        Get
            Return Me.accountField
        End Get
        Set
            ' Replaces the account value wholesale. Earlier assignments leave no trace.
            Me.accountField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property monthly() As String
        Get
            Return Me.monthlyField
        End Get
        Set
            ' monthly is not integer-typed, so a fractional value assigned here is not at odds
            ' with the declared schema type.
            Me.monthlyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property setup() As String
        Get
            Return Me.setupField
        End Get
        Set
            Me.setupField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property minute() As String
        Get
            Return Me.minuteField
        End Get
        Set
            Me.minuteField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property test() As Boolean
        Get
            ' Reads back False for a fresh instance, because Boolean fields default to False
            ' rather than Nothing.
            Return Me.testField
        End Get
        Set
            ' With Option Strict Off a string such as "True" converts implicitly. "yes" cannot be
            ' converted to Boolean and throws InvalidCastException at run time.
            Me.testField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class orderTollFreeInput
    Inherits Object
    
    ''' <summary>
    ''' Same credential pair as orderVanityInput. The two classes are separate types, so one cannot
    ''' stand in for the other despite nearly matching members.
    ''' </summary>
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' Number to order as plain text. It is written as xsd:string exactly as in orderVanityInput.
    ''' </summary>
    Private didField As String
    
    ''' <summary>
    ''' Routing text with the same unvalidated handling as every other order class in this document.
    ''' </summary>
    Private routingField As String
    
    Private failover_busyField As String
    
    Private failover_unreachableField As String
    
    Private failover_noanswerField As String
    
    Private voicemailField As String
    
    ''' <summary>
    ''' Backing string for the integer-typed pop property. "7" is a valid lexical value, while an
    ''' empty string is not an xsd:integer.
    ''' </summary>
    Private popField As String
    
    ''' <summary>
    ''' Integer-typed like pop. The field stays Nothing until set.
    ''' </summary>
    Private dialtimeField As String
    
    ''' <summary>
    ''' cnam is integer-typed in this class, matching orderVanityInput and orderDIDInput rather than
    ''' the virtual and international order classes.
    ''' </summary>
    Private cnamField As String
    
    Private callerid_prefixField As String
    
    Private noteField As String
    
    ''' <summary>
    ''' Unlike orderVanityInput, this class has no carrier field. Otherwise its member names and
    ''' integer markings match that class.
    ''' </summary>
    Private accountField As String
    
    Private monthlyField As String
    
    Private setupField As String
    
    Private minuteField As String
    
    ''' <summary>
    ''' Boolean test, so it defaults to False. It does not share the String form used by
    ''' orderDIDVirtualInput.
    ''' </summary>
    Private testField As Boolean
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            ' Returns the username reference unchanged.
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
            ' Stores the number as given. No normalisation removes spaces or punctuation.
            Me.didField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property routing() As String
        Get
            Return Me.routingField
        End Get
        Set
            Me.routingField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property failover_busy() As String
        Get
            Return Me.failover_busyField
        End Get
        Set
            Me.failover_busyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property failover_unreachable() As String
        Get
            Return Me.failover_unreachableField
        End Get
        Set
            Me.failover_unreachableField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property failover_noanswer() As String
        Get
            Return Me.failover_noanswerField
        End Get
        Set
            Me.failover_noanswerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property voicemail() As String
        Get
            Return Me.voicemailField
        End Get
        Set
            Me.voicemailField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property pop() As String
        Get
            Return Me.popField
        End Get
        Set
            ' Accepts any text even though the property is integer-typed. Conformance to
            ' xsd:integer is up to the caller.
            Me.popField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property dialtime() As String
        Get
            Return Me.dialtimeField
        End Get
        Set
            Me.dialtimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property cnam() As String
        Get
            Return Me.cnamField
        End Get
        Set
            ' Setter for the integer-typed cnam. Under Option Strict Off, assigning 1 stores "1".
            Me.cnamField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property callerid_prefix() As String
        Get
            Return Me.callerid_prefixField
        End Get
        Set
            Me.callerid_prefixField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property note() As String
        Get
            Return Me.noteField
        End Get
        Set
            Me.noteField = value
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
    Public Property monthly() As String
        Get
            Return Me.monthlyField
        End Get
        Set
            ' monthly is written as plain text, and nothing here compares it with setup or minute.
            Me.monthlyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property setup() As String
        Get
            Return Me.setupField
        End Get
        Set
            Me.setupField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property minute() As String
        Get
            Return Me.minuteField
        End Get
        Set
            Me.minuteField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property test() As Boolean
        Get
            ' Returns False until set, because the backing field is a Boolean value type.
            Return Me.testField
        End Get
        Set
            ' Implicit conversion applies as in orderVanityInput: "False" converts, and an
            ' unconvertible string throws InvalidCastException.
            Me.testField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class orderDIDVirtualInput
    Inherits Object
    
    ''' <summary>
    ''' Credential field with the same role as in the other order classes. Each instance holds its
    ''' own copy.
    ''' </summary>
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' This class takes digits instead of did, and its property is integer-typed. "0123" is
    ''' lexically valid but equals 123 as an xsd:integer, so leading zeros carry no numeric meaning.
    ''' </summary>
    Private digitsField As String
    
    ''' <summary>
    ''' Routing text, handled exactly as in the other order classes.
    ''' </summary>
    Private routingField As String
    
    Private failover_busyField As String
    
    Private failover_unreachableField As String
    
    Private failover_noanswerField As String
    
    Private voicemailField As String
    
    ''' <summary>
    ''' Backing string for the integer-typed pop property, as in the other order classes.
    ''' </summary>
    Private popField As String
    
    Private dialtimeField As String
    
    ''' <summary>
    ''' Here cnam has no integer marking, so any text is written as xsd:string. That differs from
    ''' orderVanityInput, orderTollFreeInput and orderDIDInput.
    ''' </summary>
    Private cnamField As String
    
    ''' <summary>
    ''' Plain-text prefix, stored as assigned.
    ''' </summary>
    Private callerid_prefixField As String
    
    Private noteField As String
    
    Private accountField As String
    
    ''' <summary>
    ''' monthly, setup and minute are plain strings here too, with no DataType.
    ''' </summary>
    Private monthlyField As String
    
    Private setupField As String
    
    Private minuteField As String
    
    ''' <summary>
    ''' test is a String in this class rather than a Boolean. It starts as Nothing, and its property
    ''' is marked integer.
    ''' </summary>
    Private testField As String
    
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
            ' Returns digits unparsed. Any leading zeros assigned are returned exactly as stored.
            Return Me.digitsField
        End Get
        Set
            ' Under Option Strict Off, assigning a Long such as 5551234 stores "5551234". No
            ' leading zeros can arise from a numeric assignment.
            Me.digitsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property routing() As String
        Get
            Return Me.routingField
        End Get
        Set
            Me.routingField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property failover_busy() As String
        Get
            Return Me.failover_busyField
        End Get
        Set
            Me.failover_busyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property failover_unreachable() As String
        Get
            Return Me.failover_unreachableField
        End Get
        Set
            Me.failover_unreachableField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property failover_noanswer() As String
        Get
            Return Me.failover_noanswerField
        End Get
        Set
            Me.failover_noanswerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property voicemail() As String
        Get
            Return Me.voicemailField
        End Get
        Set
            Me.voicemailField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property pop() As String
        Get
            Return Me.popField
        End Get
        Set
            Me.popField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property dialtime() As String
        Get
            Return Me.dialtimeField
        End Get
        Set
            Me.dialtimeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property cnam() As String
        Get
            ' Returns cnam as plain text. Because this class sets no DataType on cnam, values like
            ' "1" and "yes" are treated alike by the schema typing.
            Return Me.cnamField
        End Get
        Set
            ' Stores cnam without conversion or check.
            Me.cnamField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property callerid_prefix() As String
        Get
            Return Me.callerid_prefixField
        End Get
        Set
            Me.callerid_prefixField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property note() As String
        Get
            Return Me.noteField
        End Get
        Set
            Me.noteField = value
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
    Public Property monthly() As String
        Get
            Return Me.monthlyField
        End Get
        Set
            Me.monthlyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property setup() As String
        Get
            Return Me.setupField
        End Get
        Set
            Me.setupField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property minute() As String
        Get
            Return Me.minuteField
        End Get
        Set
            Me.minuteField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property test() As String
        Get
            ' Returns Nothing until set, unlike the Boolean test in orderVanityInput. "1" fits the
            ' integer marking, while "true" is not a valid xsd:integer.
            Return Me.testField
        End Get
        Set
            ' Assigning a Boolean here under Option Strict Off converts True to the string "True",
            ' which is not an xsd:integer. A numeric assignment such as 1 stores "1".
            Me.testField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class orderDIDInternationalTollFreeInput
    Inherits Object
    
    ''' <summary>
    ''' Credential field. The three international order classes that follow have identical member
    ''' lists.
    ''' </summary>
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' Location value as plain text with no DataType. Together with quantity, it replaces the did
    ''' or digits member used by the other order classes.
    ''' </summary>
    Private location_idField As String
    
    ''' <summary>
    ''' Backing string for the integer-typed quantity property. "3" is valid, while "" or "three" is
    ''' not an xsd:integer lexical value.
    ''' </summary>
    Private quantityField As String
    
    ''' <summary>
    ''' Routing text with the same free-form handling as the other order classes.
    ''' </summary>
    Private routingField As String
    
    Private failover_busyField As String
    
    Private failover_unreachableField As String
    
    Private failover_noanswerField As String
    
    Private voicemailField As String
    
    ''' <summary>
    ''' Integer-typed pop, same pattern as elsewhere in this document.
    ''' </summary>
    Private popField As String
    
    Private dialtimeField As String
    
    ''' <summary>
    ''' cnam is a plain string here, as in orderDIDVirtualInput.
    ''' </summary>
    Private cnamField As String
    
    Private callerid_prefixField As String
    
    Private noteField As String
    
    Private accountField As String
    
    Private monthlyField As String
    
    Private setupField As String
    
    Private minuteField As String
    
    ''' <summary>
    ''' String test with an integer marking. It starts as Nothing, as in orderDIDVirtualInput.
    ''' </summary>
    Private testField As String
    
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
    Public Property location_id() As String
        Get
            ' Returns the location text exactly as assigned.
            Return Me.location_idField
        End Get
        Set
            Me.location_idField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property quantity() As String
        Get
            ' Returns quantity unparsed. No lower bound is enforced, so "0" or "-1" are stored as
            ' readily as "5".
            Return Me.quantityField
        End Get
        Set
            ' Under Option Strict Off, an Integer such as 2 is converted to "2" on assignment.
            Me.quantityField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property routing() As String
        Get
            Return Me.routingField
        End Get
        Set
            Me.routingField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property failover_busy() As String
        Get
            Return Me.failover_busyField
        End Get
        Set
            Me.failover_busyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property failover_unreachable() As String
        Get
            Return Me.failover_unreachableField
        End Get
        Set
            Me.failover_unreachableField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property failover_noanswer() As String
        Get
            Return Me.failover_noanswerField
        End Get
        Set
            Me.failover_noanswerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property voicemail() As String
        Get
            Return Me.voicemailField
        End Get
        Set
            Me.voicemailField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property pop() As String
        Get
            Return Me.popField
        End Get
        Set
            Me.popField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property dialtime() As String
        Get
            Return Me.dialtimeField
        End Get
        Set
            Me.dialtimeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property cnam() As String
        Get
            Return Me.cnamField
        End Get
        Set
            Me.cnamField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property callerid_prefix() As String
        Get
            Return Me.callerid_prefixField
        End Get
        Set
            Me.callerid_prefixField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property note() As String
        Get
            Return Me.noteField
        End Get
        Set
            Me.noteField = value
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
    Public Property monthly() As String
        Get
            Return Me.monthlyField
        End Get
        Set
            Me.monthlyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property setup() As String
        Get
            Return Me.setupField
        End Get
        Set
            Me.setupField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property minute() As String
        Get
            Return Me.minuteField
        End Get
        Set
            Me.minuteField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property test() As String
        Get
            ' Returns Nothing unless a value was assigned. A fresh instance never yields a default
            ' like "0".
            Return Me.testField
        End Get
        Set
            ' Accepts any string. Only integer text conforms to the marking on this property.
            Me.testField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class orderDIDInternationalNationalInput
    Inherits Object
    
    ''' <summary>
    ''' Credential field for a class whose members, types and integer markings match
    ''' orderDIDInternationalTollFreeInput one for one.
    ''' </summary>
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' Location value as plain text, paired with quantity as in the toll-free international class.
    ''' </summary>
    Private location_idField As String
    
    ''' <summary>
    ''' Integer-typed quantity stored as text. "10" conforms, while "10.0" does not, because
    ''' xsd:integer has no fractional part.
    ''' </summary>
    Private quantityField As String
    
    Private routingField As String
    
    Private failover_busyField As String
    
    Private failover_unreachableField As String
    
    Private failover_noanswerField As String
    
    Private voicemailField As String
    
    Private popField As String
    
    Private dialtimeField As String
    
    ''' <summary>
    ''' Plain-string cnam, matching the other international and virtual orders.
    ''' </summary>
    Private cnamField As String
    
    Private callerid_prefixField As String
    
    Private noteField As String
    
    Private accountField As String
    
    Private monthlyField As String
    
    Private setupField As String
    
    Private minuteField As String
    
    ''' <summary>
    ''' String test with an integer marking. It starts as Nothing.
    ''' </summary>
    Private testField As String
    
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
    Public Property location_id() As String
        Get
            Return Me.location_idField
        End Get
        Set
            Me.location_idField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property quantity() As String
        Get
            ' Returns quantity exactly as stored, with no parsing or range check.
            Return Me.quantityField
        End Get
        Set
            ' Stores quantity as given. Nothing limits how large the number written here can be.
            Me.quantityField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property routing() As String
        Get
            Return Me.routingField
        End Get
        Set
            Me.routingField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property failover_busy() As String
        Get
            Return Me.failover_busyField
        End Get
        Set
            Me.failover_busyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property failover_unreachable() As String
        Get
            Return Me.failover_unreachableField
        End Get
        Set
            Me.failover_unreachableField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property failover_noanswer() As String
        Get
            Return Me.failover_noanswerField
        End Get
        Set
            Me.failover_noanswerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property voicemail() As String
        Get
            Return Me.voicemailField
        End Get
        Set
            Me.voicemailField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property pop() As String
        Get
            Return Me.popField
        End Get
        Set
            Me.popField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property dialtime() As String
        Get
            Return Me.dialtimeField
        End Get
        Set
            Me.dialtimeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property cnam() As String
        Get
            Return Me.cnamField
        End Get
        Set
            Me.cnamField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property callerid_prefix() As String
        Get
            Return Me.callerid_prefixField
        End Get
        Set
            Me.callerid_prefixField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property note() As String
        Get
            Return Me.noteField
        End Get
        Set
            Me.noteField = value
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
    Public Property monthly() As String
        Get
            Return Me.monthlyField
        End Get
        Set
            Me.monthlyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property setup() As String
        Get
            Return Me.setupField
        End Get
        Set
            Me.setupField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property minute() As String
        Get
            Return Me.minuteField
        End Get
        Set
            Me.minuteField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property test() As String
        Get
            ' Returns test text or Nothing. There is no Boolean fallback in this class.
            Return Me.testField
        End Get
        Set
            Me.testField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class orderDIDInternationalGeographicInput
    Inherits Object
    
    ''' <summary>
    ''' Credential field. This class repeats the member list of the other two international order
    ''' classes exactly.
    ''' </summary>
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' Location text, paired with quantity. Neither is checked against the other.
    ''' </summary>
    Private location_idField As String
    
    ''' <summary>
    ''' Integer-typed quantity as a String. Any digit string is within range, because xsd:integer is
    ''' unbounded.
    ''' </summary>
    Private quantityField As String
    
    Private routingField As String
    
    Private failover_busyField As String
    
    Private failover_unreachableField As String
    
    Private failover_noanswerField As String
    
    Private voicemailField As String
    
    Private popField As String
    
    Private dialtimeField As String
    
    ''' <summary>
    ''' cnam is plain text in this class.
    ''' </summary>
    Private cnamField As String
    
    Private callerid_prefixField As String
    
    Private noteField As String
    
    Private accountField As String
    
    Private monthlyField As String
    
    Private setupField As String
    
    Private minuteField As String
    
    ''' <summary>
    ''' String test with an integer marking, Nothing until assigned.
    ''' </summary>
    Private testField As String
    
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
    Public Property location_id() As String
        Get
            Return Me.location_idField
        End Get
        Set
            Me.location_idField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property quantity() As String
        Get
            ' Returns the stored quantity string unchanged.
            Return Me.quantityField
        End Get
        Set
            ' Assigning the Integer 4 under Option Strict Off stores "4".
            Me.quantityField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property routing() As String
        Get
            Return Me.routingField
        End Get
        Set
            Me.routingField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property failover_busy() As String
        Get
            Return Me.failover_busyField
        End Get
        Set
            Me.failover_busyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property failover_unreachable() As String
        Get
            Return Me.failover_unreachableField
        End Get
        Set
            Me.failover_unreachableField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property failover_noanswer() As String
        Get
            Return Me.failover_noanswerField
        End Get
        Set
            Me.failover_noanswerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property voicemail() As String
        Get
            Return Me.voicemailField
        End Get
        Set
            Me.voicemailField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property pop() As String
        Get
            Return Me.popField
        End Get
        Set
            Me.popField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property dialtime() As String
        Get
            Return Me.dialtimeField
        End Get
        Set
            Me.dialtimeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property cnam() As String
        Get
            Return Me.cnamField
        End Get
        Set
            Me.cnamField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property callerid_prefix() As String
        Get
            Return Me.callerid_prefixField
        End Get
        Set
            Me.callerid_prefixField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property note() As String
        Get
            Return Me.noteField
        End Get
        Set
            Me.noteField = value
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
    Public Property monthly() As String
        Get
            Return Me.monthlyField
        End Get
        Set
            Me.monthlyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property setup() As String
        Get
            Return Me.setupField
        End Get
        Set
            Me.setupField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property minute() As String
        Get
            Return Me.minuteField
        End Get
        Set
            Me.minuteField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property test() As String
        Get
            ' Returns Nothing for a fresh instance. Callers that need a default must assign one.
            Return Me.testField
        End Get
        Set
            Me.testField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class orderDIDInput
    Inherits Object
    
    ''' <summary>
    ''' Credential field for the order class that adds billing_type.
    ''' </summary>
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' Number to order as plain text, handled like did in orderVanityInput and orderTollFreeInput.
    ''' </summary>
    Private didField As String
    
    Private routingField As String
    
    Private failover_busyField As String
    
    Private failover_unreachableField As String
    
    Private failover_noanswerField As String
    
    Private voicemailField As String
    
    Private popField As String
    
    Private dialtimeField As String
    
    ''' <summary>
    ''' cnam is integer-typed here, matching orderVanityInput and orderTollFreeInput.
    ''' </summary>
    Private cnamField As String
    
    Private callerid_prefixField As String
    
    Private noteField As String
    
    ''' <summary>
    ''' Only this class has billing_type, and its property is integer-typed. "1" conforms, while a
    ''' word such as "monthly" is not an xsd:integer.
    ''' </summary>
    Private billing_typeField As String
    
    ''' <summary>
    ''' Account text, which follows billing_type in this class's member list.
    ''' </summary>
    Private accountField As String
    
    Private monthlyField As String
    
    Private setupField As String
    
    Private minuteField As String
    
    ''' <summary>
    ''' Boolean test, defaulting to False, as in orderVanityInput.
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
    Public Property did() As String
        Get
            Return Me.didField
        End Get
        Set
            Me.didField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property routing() As String
        Get
            Return Me.routingField
        End Get
        Set
            Me.routingField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property failover_busy() As String
        Get
            Return Me.failover_busyField
        End Get
        Set
            Me.failover_busyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property failover_unreachable() As String
        Get
            Return Me.failover_unreachableField
        End Get
        Set
            Me.failover_unreachableField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property failover_noanswer() As String
        Get
            Return Me.failover_noanswerField
        End Get
        Set
            Me.failover_noanswerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property voicemail() As String
        Get
            Return Me.voicemailField
        End Get
        Set
            Me.voicemailField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property pop() As String
        Get
            Return Me.popField
        End Get
        Set
            Me.popField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property dialtime() As String
        Get
            Return Me.dialtimeField
        End Get
        Set
            Me.dialtimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property cnam() As String
        Get
            Return Me.cnamField
        End Get
        Set
            Me.cnamField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property callerid_prefix() As String
        Get
            Return Me.callerid_prefixField
        End Get
        Set
            Me.callerid_prefixField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property note() As String
        Get
            Return Me.noteField
        End Get
        Set
            Me.noteField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property billing_type() As String
        Get
            ' Returns billing_type text, or Nothing if it was never set. No default type is chosen
            ' here.
            Return Me.billing_typeField
        End Get
        Set
            ' Under Option Strict Off, an Integer assignment such as 2 stores "2".
            Me.billing_typeField = value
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
    Public Property monthly() As String
        Get
            Return Me.monthlyField
        End Get
        Set
            Me.monthlyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property setup() As String
        Get
            Return Me.setupField
        End Get
        Set
            Me.setupField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property minute() As String
        Get
            Return Me.minuteField
        End Get
        Set
            Me.minuteField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property test() As Boolean
        Get
            ' Returns False until set, because the field is a value type.
            Return Me.testField
        End Get
        Set
            ' Stores the Boolean directly. String assignments go through implicit conversion and
            ' can throw InvalidCastException.
            Me.testField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class getVoicemailSetupsInput
    Inherits Object
    
    ''' <summary>
    ''' Credential field. The get-style classes below hold the same pair plus at most one extra
    ''' value.
    ''' </summary>
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' Single call-specific value as plain text. It is Nothing until assigned, and nothing here
    ''' gives it a default.
    ''' </summary>
    Private voicemailsetupField As String
    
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
    Public Property voicemailsetup() As String
        Get
            ' Returns the voicemailsetup text unchanged.
            Return Me.voicemailsetupField
        End Get
        Set
            Me.voicemailsetupField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class getVoicemailsInput
    Inherits Object
    
    ''' <summary>
    ''' Credential field, stored and returned as assigned.
    ''' </summary>
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' Mailbox value as plain text with no DataType, so digits and other characters are treated
    ''' alike.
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
    Public Property mailbox() As String
        Get
            ' Returns the mailbox text, or Nothing if it was not set.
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
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class getTimezonesInput
    Inherits Object
    
    ''' <summary>
    ''' Credential field for the timezone request.
    ''' </summary>
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' Timezone value as free text. No format is checked here.
    ''' </summary>
    Private timezoneField As String
    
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
    Public Property timezone() As String
        Get
            ' Returns the timezone text exactly as assigned.
            Return Me.timezoneField
        End Get
        Set
            Me.timezoneField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class getTimeConditionsInput
    Inherits Object
    
    ''' <summary>
    ''' Credential field for the time-condition request.
    ''' </summary>
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' Backing string for the integer-typed timecondition property. "12" conforms, while "abc" does
    ''' not.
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
            ' Returns the raw text with no parsing, so an invalid integer is carried as-is.
            Return Me.timeconditionField
        End Get
        Set
            ' Under Option Strict Off, an Integer such as 12 is converted to "12" on assignment.
            Me.timeconditionField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class getSubAccountsInput
    Inherits Object
    
    ''' <summary>
    ''' Credential field for the sub-account request.
    ''' </summary>
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' Account value as plain text, typed like the account field in the order classes.
    ''' </summary>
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
    Public Property account() As String
        Get
            ' Returns the account text, or Nothing if it was not set.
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
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class getStatesInput
    Inherits Object
    
    ''' <summary>
    ''' getStatesInput has only the credential pair. No other value is held for this request.
    ''' </summary>
    Private api_usernameField As String
    
    ''' <summary>
    ''' Password paired with api_username, and the last field in this class.
    ''' </summary>
    Private api_passwordField As String
    
    '''<remarks/>
    Public Property api_username() As String
        Get
            ' Returns the username as assigned.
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
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class getSIPURIsInput
    Inherits Object
    
    ''' <summary>
    ''' Credential field for the SIP URI request.
    ''' </summary>
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' Single sipuri value as plain text, with no DataType.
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
    Public Property sipuri() As String
        Get
            ' Returns the sipuri text unchanged.
            Return Me.sipuriField
        End Get
        Set
            Me.sipuriField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class getServersInfoInput
    Inherits Object
    
    ''' <summary>
    ''' Credential field for the server-info request.
    ''' </summary>
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' server_pop is a plain string with no integer marking, unlike the integer-typed pop fields in
    ''' the order classes.
    ''' </summary>
    Private server_popField As String
    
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
    Public Property server_pop() As String
        Get
            ' Returns server_pop exactly as stored. Numeric text is not checked or converted.
            Return Me.server_popField
        End Get
        Set
            Me.server_popField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class getRoutesInput
    Inherits Object
    
    ''' <summary>
    ''' Credential field for the routes request.
    ''' </summary>
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' Route value as free text, stored without checks.
    ''' </summary>
    Private routeField As String
    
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
    Public Property route() As String
        Get
            ' Returns the route text, or Nothing when unset.
            Return Me.routeField
        End Get
        Set
            Me.routeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://voip.ms/api/schema"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class getRingGroupsInput
    Inherits Object
    
    ''' <summary>
    ''' Credential field for the ring-group request, the last class in this document.
    ''' </summary>
    Private api_usernameField As String
    
    Private api_passwordField As String
    
    ''' <summary>
    ''' ring_group value as plain text. It has no DataType, so it is written as xsd:string even when
    ''' it holds only digits.
    ''' </summary>
    Private ring_groupField As String
    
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
    Public Property ring_group() As String
        Get
            ' Returns the ring_group text exactly as last assigned.
            Return Me.ring_groupField
        End Get
        Set
            ' Stores the value with no validation. Under Option Strict Off, an Integer assignment
            ' is converted to its string form first.
            Me.ring_groupField = value
        End Set
    End Property
End Class
