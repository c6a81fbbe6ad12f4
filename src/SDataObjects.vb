' Declares COM-visible interfaces through which outside callers read and write numeric settings.
' Each interface is pinned by a Guid and each member by a DispId, so COM clients bind by interface
' identity and late-bound clients by dispatch number; both must stay fixed once clients are built
' against them. All but two interfaces share one shape: a GetPreference/SetPreference pair keyed
' only by an Integer item, and a GetOverwrite/SetOverwrite pair that also takes a Name and, on
' read, returns a ProgDet flag. The interfaces inherit nothing from each other, so identical
' signatures do not make them interchangeable, and a caller must obtain the exact interface it
' means to use.
Option Strict On
Option Explicit On

Imports System.Runtime.InteropServices

#Region " Frame Design Object and Result SDataObjects "

'--------------------------------------------------------------------------------
' Preference SDataObject
'--------------------------------------------------------------------------------
<Guid("5756E8C2-2E4F-4083-95DA-3912A4FB8C4B")>
Public Interface cDStAISC360_05_IBC2006
    ''' <summary>
    ''' The setting comes back through the ByRef Value rather than the function result, so a COM
    ''' client must supply a writable Double. The Integer result is a separate output.
    ''' </summary>
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    ''' <summary>
    ''' Value is passed ByVal, so the caller's variable is left untouched; confirming what was
    ''' stored takes a further GetPreference call with the same Item.
    ''' </summary>
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    ''' <summary>
    ''' Writes two outputs, Value and ProgDet, back through ByRef in one call; a late-bound client
    ''' must pass variables rather than literals for both if it wants to see them.
    ''' </summary>
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    ''' <summary>
    ''' ItemType is Optional with default eItemType.Objects, so a call that stops after Value
    ''' behaves as if Objects were passed. For example, a late-bound SetOverwrite(Name, 5, 0.9)
    ''' arrives with ItemType = eItemType.Objects.
    ''' </summary>
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

'--------------------------------------------------------------------------------
' Preference SDataObject
'--------------------------------------------------------------------------------
<Guid("8C4583A0-ABE6-4915-9DFF-4AE5A219A7A8")>
Public Interface cDStAISC360_10
    ''' <summary>
    ''' DispIds run out of declaration order: GetOverwrite is 1, GetPreference 2, SetOverwrite 3,
    ''' SetPreference 4. Late-bound callers address members by these numbers, so renumbering an
    ''' attribute breaks them even when names and signatures stay the same.
    ''' </summary>
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface
'--------------------------------------------------------------------------------
' Preference SDataObject
'--------------------------------------------------------------------------------
<Guid("E8CB5366-DE08-4F6A-9184-CF07659D40DC")>
Public Interface cDStAISC360_16
    ''' <summary>
    ''' Same member list and DispIds as the two interfaces above, but under its own Guid, so an
    ''' object exposing this interface does not thereby expose the others.
    ''' </summary>
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

'--------------------------------------------------------------------------------
' Preference SDataObject
'--------------------------------------------------------------------------------
<Guid("E24113D8-9B6B-489A-B409-4EF7A7D0BE7C")>
Public Interface cDStAISC_ASD89
    ''' <summary>
    ''' Every value crosses this interface as a Double, so any setting, whatever its kind, has to be
    ''' expressed as a Double by the caller and read back the same way.
    ''' </summary>
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    ''' <summary>
    ''' ProgDet is ByRef Boolean and is filled alongside Value; SetOverwrite has no matching
    ''' parameter, so through this interface the flag can be read but not written.
    ''' </summary>
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

'--------------------------------------------------------------------------------
' Preference SDataObject
'--------------------------------------------------------------------------------
<Guid("5EB0087D-2654-4031-8059-D3DA8734BE8E")>
Public Interface cDStAISC_LRFD93
    ''' <summary>
    ''' Item is a plain Integer and the declaration puts no bound on it, so it gives no valid range
    ''' for callers to rely on.
    ''' </summary>
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

'--------------------------------------------------------------------------------
' Preference SDataObject
'--------------------------------------------------------------------------------
<Guid("D1CCEB3A-F262-447B-A9A2-4AA57D1F84B7")>
Public Interface cDCoItalianNTC2008C
    ''' <summary>
    ''' Dispatch numbers here repeat those of every other four-member interface in the file; reusing
    ''' the same DispId for the same operation works only after the client has obtained this exact
    ''' interface.
    ''' </summary>
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    ''' <summary>
    ''' VB requires Optional parameters to come last, which is why ItemType follows Value; a
    ''' required parameter added after it would not compile.
    ''' </summary>
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface
'--------------------------------------------------------------------------------
' Preference SDataObject
'--------------------------------------------------------------------------------
<Guid("32D98E3B-3881-4A84-B684-A7E7AECEE281")>
Public Interface cDCoACI318_08_IBC2009
    ''' <summary>
    ''' Value is ByRef, so a VB caller that passes an expression instead of a variable gets no
    ''' result back, because the language copies the expression into a temporary and discards it.
    ''' </summary>
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

'--------------------------------------------------------------------------------
' Preference SDataObject
'--------------------------------------------------------------------------------
<Guid("337B9D0E-0FF4-4BC7-9F94-EB33E4884C54")>
Public Interface cDCoACI318_11
    ''' <summary>
    ''' Both pairs take the same Integer Item type, so the same number can be handed to the global
    ''' pair and to the named pair. Whether the two refer to the same setting is not fixed by this
    ''' declaration.
    ''' </summary>
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

'--------------------------------------------------------------------------------
' Preference SDataObject
'--------------------------------------------------------------------------------
<Guid("25B8E5CD-BBE4-4CDA-B3AA-F9C5A1F31843")>
Public Interface cDCoACI318_14
    ''' <summary>
    ''' SetPreference returns an Integer although it writes nothing back; late-bound callers can
    ''' still invoke it as a statement and discard that result.
    ''' </summary>
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

'--------------------------------------------------------------------------------
' Preference SDataObject
'--------------------------------------------------------------------------------
<Guid("68F9D410-8FD8-4661-8CFA-40946BFA872E")>
Public Interface cDCoACI318_19
    ''' <summary>
    ''' GetPreference holds DispId 2 and SetPreference DispId 4, leaving the odd numbers to the
    ''' named pair. A member added here needs a number not already taken, such as 5, or late-bound
    ''' calls would reach the wrong member.
    ''' </summary>
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

'--------------------------------------------------------------------------------
' Preference SDataObject
'--------------------------------------------------------------------------------
<Guid("B1D20384-F3BC-426F-A0AC-BAF49F90A67B")>
Public Interface cDCoSingapore_CP_65_99
    ''' <summary>
    ''' Name is passed ByVal as a String, so the call cannot replace the caller's string variable.
    ''' </summary>
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

'--------------------------------------------------------------------------------
' Preference SDataObject
'--------------------------------------------------------------------------------
<Guid("FFBEB887-E057-415F-AB91-897F8FC9072C")>
Public Interface cDCoEurocode_2_2004
    ''' <summary>
    ''' cDConcShellEurocode_2_2004, declared further down, uses a different DispId scheme. A caller
    ''' moving between that interface and this one must not carry dispatch numbers across.
    ''' </summary>
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface


'--------------------------------------------------------------------------------
' Preference SDataObject
'--------------------------------------------------------------------------------
<Guid("DFF5078B-8C5A-45FD-B9EE-ED4FAA620EFB")>
Public Interface cDCoChinese_2002
    ''' <summary>
    ''' SetPreference takes a Double, so a VB caller holding an Integer can pass it directly:
    ''' Integer to Double is a widening conversion, which Option Strict On permits without an
    ''' explicit cast.
    ''' </summary>
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface


'--------------------------------------------------------------------------------
' Preference SDataObject
'--------------------------------------------------------------------------------
<Guid("0D975BBE-2363-4471-A71E-98F9439BC6F4")>
Public Interface cDCoChinese_2010
    ''' <summary>
    ''' An early-bound VB caller that omits ItemType has eItemType.Objects compiled into its own
    ''' call site, so changing the default here reaches such callers only after they are rebuilt.
    ''' </summary>
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

'--------------------------------------------------------------------------------
' Preference SDataObject
'--------------------------------------------------------------------------------
<Guid("65520603-984E-405F-91E4-1988E4E0919F")>
Public Interface cDCoKCI_1999
    ''' <summary>
    ''' Item comes first on the global pair but second, after Name, on the named pair; positional
    ''' late-bound calls must follow each member's own order.
    ''' </summary>
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

'--------------------------------------------------------------------------------
' Preference SDataObject
'--------------------------------------------------------------------------------
<Guid("10E7628C-D59D-4B8D-B279-86630F2B4F53")>
Public Interface cDCoHong_Kong_CP_2013
    ''' <summary>
    ''' GetOverwrite fills Value and ProgDet together, so a caller that wants only ProgDet must
    ''' still supply a Double for Value.
    ''' </summary>
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface
'--------------------------------------------------------------------------------
' Preference SDataObject
'--------------------------------------------------------------------------------
<Guid("47C8F4E6-6504-470A-B919-5981A0BF1773")>
Public Interface cDCoNZS_3101_2006
    ''' <summary>
    ''' Identical four-member contract to the interfaces above; only the Guid attached to this block
    ''' separates it from them.
    ''' </summary>
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface


'--------------------------------------------------------------------------------
' Preference SDataObject
'--------------------------------------------------------------------------------
<Guid("EA47FB02-6BFB-4E83-BED3-144F3B2D4341")>
Public Interface cDCdAISI_ASD96
    ''' <summary>
    ''' Both set members take their input ByVal and so have no output but the Integer result; all
    ''' data leaving the implementer comes through the two get members.
    ''' </summary>
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

'--------------------------------------------------------------------------------
' Preference SDataObject
'--------------------------------------------------------------------------------
<Guid("3C98F830-770B-4176-9852-1C96CCC31015")>
Public Interface cDCdAISI_LRFD96
    ''' <summary>
    ''' The lowest DispId used is 1, not the COM default-member number 0, so no member here acts as
    ''' a default property for late-bound callers.
    ''' </summary>
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface
'--------------------------------------------------------------------------------
' Preference SDataObject
'--------------------------------------------------------------------------------


<Guid("2AB7D542-DA5C-455E-A4F4-CDFB1E6AC6BE")>
Public Interface cDCdEuroCold06
    ''' <summary>
    ''' Item is an Integer while ItemType is an eItemType enum, so under Option Strict On an Integer
    ''' cannot be passed for ItemType without an explicit conversion.
    ''' </summary>
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

''' <summary>
''' From here on each Guid sits directly on its interface. COM clients bind to the Guid rather than
''' the name, so a changed Guid cuts off COM clients already built against the interface.
''' </summary>
<Guid("81BE5D6A-C1A9-4039-BB8F-B28EAB5C0F79")>
Public Interface cDCoAS_3600_09
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

''' <summary>
''' Two interfaces carrying the same Guid would look like one interface to COM, so each Guid must
''' stay unique.
''' </summary>
<Guid("A27A1874-306B-4515-9147-48E233A7FF74")>
Public Interface cDCoSP63133302011
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

<Guid("94CE61FE-DF0C-44C8-AE5D-9F291C72A189")>
Public Interface cDCoTS_500_2000
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

''' <summary>
''' Besides DispIds, clients that call through the COM vtable follow declaration order, so these
''' four lines must not be reordered for them even though late-bound callers would not notice.
''' </summary>
<Guid("BAB8D7E7-9AE2-434B-AC03-AA657F437855")>
Public Interface cDCoIndian_IS_456_2000
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

<Guid("421C908E-8940-4776-939A-8D9FC5CD0274")>
Public Interface cDCoBS8110_97
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

''' <summary>
''' This interface and the two after it have identical member lists and differ only by Guid. A class
''' implementing all three can route the matching members to one method body with a multi-target
''' Implements clause.
''' </summary>
<Guid("3991DA43-03B0-4960-B33B-44D971C8CA59")>
Public Interface cDCoCSA_A23_3_04
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

<Guid("5492F555-F4FA-4D1A-9CF3-E3E50DE488C1")>
Public Interface cDCoCSA_A23_3_14
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

''' <summary>
''' Adding a member to this interface alone would make it diverge from its two neighbours, and any
''' shared method body would then need its own Implements entry for the new member.
''' </summary>
<Guid("A6E4CF20-5895-46D2-BE25-7A3EDCDD80F3")>
Public Interface cDCoCSA_A23_3_19
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

''' <summary>
''' Declared with the same DispIds, ByRef outputs and Optional ItemType as the interfaces before it,
''' so callers written for those shapes only need this interface's Guid.
''' </summary>
<Guid("90B81CD7-C084-483B-9D41-C5E0A6D1BAD7")>
Public Interface cDCoMexican_RCDF_2004
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

#End Region

#Region "Composite Beam Design SDataObjects"

''' <summary>
''' The #Region grouping has no effect on compilation or binding; this interface is declared exactly
''' like those before it.
''' </summary>
<Guid("22BFC0B3-FEA3-402C-BC2E-CEF859096CDD")>
Public Interface cDStBS5950_2000
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

''' <summary>
''' This interface and the next two share one member list under three separate Guids; a client must
''' obtain each one separately.
''' </summary>
<Guid("0C01FA5E-C7AD-4E73-8D83-18293AAB302C")>
Public Interface cDStCanadian_S16_09
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface


<Guid("44C7E45C-4F49-4272-AE3E-56B532AA6E74")>
Public Interface cDStCanadian_S16_14
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

''' <summary>
''' Signature changes here would have to be matched in every implementing class, since the interface
''' is its own contract and shares no base with the two above.
''' </summary>
<Guid("F79A9BEF-7064-44F8-8E47-DB3A75B8ED5D")>
Public Interface cDStCanadian_S16_19
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

<Guid("2C79409C-4E43-4732-8A7F-25CBD5155129")>
Public Interface cDStASCE_10_97
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface


''' <summary>
''' Exposes only the global pair, with DispId 1 on GetPreference and 2 on SetPreference. A
''' late-bound caller using the other interfaces' numbering would reach SetPreference with 2 and
''' find nothing at 3 or 4.
''' </summary>
<Guid("73402158-6EA4-43F0-8FAD-1AC100462AC4")>
Public Interface cDConcShellEurocode_2_2004

    ''' <summary>
    ''' With no Name or ProgDet parameter, settings can only be read and written globally through
    ''' this interface.
    ''' </summary>
    <DispId(1)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(2)> Function SetPreference(Item As Integer, Value As Double) As Integer


End Interface

#End Region

#Region "SDataObjects present in SAP2000 v14"

''' <summary>
''' Standard four-member shape; Value on the get members must be a variable of type Double for the
''' result to reach the caller.
''' </summary>
<Guid("143A51D1-72EF-4533-8DD0-811F3FB26010")>
Public Interface cDStNorsok_N0042013
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

''' <summary>
''' This interface and the two that follow repeat the same contract under different Guids, so each
''' is implemented and obtained independently.
''' </summary>
<Guid("ED5B6B2F-1223-4FDE-8DBB-8DBA2EACC064")>
Public Interface cDStAPI_RP2A_LRFD97
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

<Guid("5540073C-7984-46F5-BF8B-9030B734894B")>
Public Interface cDStAPI_RP2A_WSD2000
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

<Guid("15A2D3DC-A6B6-4109-8881-D0B55273D2F8")>
Public Interface cDStAPI_RP2A_WSD2014
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

#End Region

#Region "SDataObjects for future versions"

''' <summary>
''' The same four members again; adding an overload here would give late-bound callers two members
''' under one name, so new members should take new names and new DispIds.
''' </summary>
<Guid("11B1F6DB-149E-4967-AE13-9EC2E930E2AA")>
Public Interface cDStEurocode_3_2005
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

<Guid("5728F112-568F-4588-90F4-4ADE9CC5AB9A")>
Public Interface cDStNewZealand_NZS3404_97
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

''' <summary>
''' GetOverwrite and SetOverwrite both take the Name first, so a client building argument lists can
''' share that prefix between the two calls.
''' </summary>
<Guid("1D3CDBBD-9810-4E9E-ABB9-3740618C1F87")>
Public Interface cDStAustralian_AS4100_98
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

<Guid("AF2C62D2-0364-4581-A1AF-311F315A8204")>
Public Interface cDStChinese_2002
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

''' <summary>
''' Same contract as cDStChinese_2002 above but a distinct Guid, so an object implementing one is
''' not reachable through the other.
''' </summary>
<Guid("034292A6-3E9C-4BC8-8788-715685F867CD")>
Public Interface cDStChinese_2010
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

<Guid("2172916F-2ACA-46E5-BD20-A223BAA4BCE8")>
Public Interface cDStChinese_2018
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

''' <summary>
''' The Integer results of the set members are the only feedback a caller gets from a write; the
''' ByVal inputs carry nothing back.
''' </summary>
<Guid("BAC65A22-5BC8-405F-93DB-61FCD054A67A")>
Public Interface cDStIndian_IS_800_2007
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

<Guid("261984F1-9B25-4633-B282-3265EE078827")>
Public Interface cDStItalianNTC2008S
    <DispId(2)> Function GetPreference(Item As Integer, ByRef Value As Double) As Integer
    <DispId(4)> Function SetPreference(Item As Integer, Value As Double) As Integer
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

''' <summary>
''' Differs from every other interface: each member carries a textValue String beside numericValue,
''' while the DispIds keep the common numbering.
''' </summary>
<Guid("9C481C4A-80AB-4599-8088-57C1E5F78499")>
Public Interface cDStItalianNTC2018S
    ''' <summary>
    ''' Returns textValue and numericValue both ByRef, so a caller must supply a String and a Double
    ''' variable even if it needs only one of them.
    ''' </summary>
    <DispId(2)> Function GetPreference(Item As Integer, ByRef textValue As String, ByRef numericValue As Double) As Integer
    ''' <summary>
    ''' Takes both a text and a numeric value, so an argument list shaped like the other interfaces'
    ''' SetPreference is one argument short here and does not match.
    ''' </summary>
    <DispId(4)> Function SetPreference(Item As Integer, textValue As String, numericValue As Double) As Integer
    ''' <summary>
    ''' Keeps the order of the other GetOverwrite members, with textValue inserted before
    ''' numericValue and ProgDet still last.
    ''' </summary>
    <DispId(1)> Function GetOverwrite(Name As String, Item As Integer, ByRef textValue As String, ByRef numericValue As Double, ByRef ProgDet As Boolean) As Integer
    ''' <summary>
    ''' ItemType stays the trailing Optional argument, so SetOverwrite(Name, Item, text, number)
    ''' with ItemType omitted arrives with eItemType.Objects.
    ''' </summary>
    <DispId(3)> Function SetOverwrite(Name As String, Item As Integer, textValue As String, numericValue As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer
End Interface

#End Region
