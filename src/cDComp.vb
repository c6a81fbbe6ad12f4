''' <summary>
''' Declares fourteen COM-visible interfaces, each pinned to a fixed GUID, with a fixed DispId on
''' every member so late-bound clients can call by number. Thirteen share one pattern of four
''' members: GetOverwrite and SetOverwrite work on a value addressed by Name and Item, and
''' GetPreference and SetPreference work on a value addressed by Item alone. The last remaining
''' interface manages named requests, each holding group, combo and auto-combo case lists as string
''' arrays. Every member returns an Integer, and any other results come back through ByRef
''' parameters.
''' </summary>
<System.Runtime.InteropServices.GuidAttribute("0337ECA4-738A-4484-AACC-FB5D166660EF")>
Public Interface cDCompColCSAS16_19

    ''' <summary>
    ''' Value and ProgDet are ByRef, so the caller must pass variables to receive them, while the
    ''' Integer result is returned separately; Name and Item together pick which entry is read.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1)> _
    Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer

    ''' <summary>
    ''' Takes no Name, so each Item addresses a single value rather than one per named object; the
    ''' result arrives only through the ByRef Value.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(2)> _
    Function GetPreference(Item As Integer, ByRef Value As Double) As Integer

    ''' <summary>
    ''' ItemType is Optional and defaults to eItemType.Objects. VB fills in that default at the call
    ''' site, so changing it here reaches only callers compiled after the change.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(3)> _
    Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer

    ''' <summary>
    ''' Value is passed by value here, unlike in GetPreference, so nothing is written back to the
    ''' caller.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(4)> _
    Function SetPreference(Item As Integer, Value As Double) As Integer

End Interface

''' <summary>
''' Carries the same members and DispIds as the interface above; only the GUID differs, so COM
''' treats it as a separate interface. Changing a GUID after clients are built would break their
''' binding.
''' </summary>
<System.Runtime.InteropServices.GuidAttribute("21EDF417-B00E-414F-ACA3-2E9CB66F0EEC")>
Public Interface cDCompColCSAS16_24

    <System.Runtime.InteropServices.DispId(1)> _
    Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    Function GetPreference(Item As Integer, ByRef Value As Double) As Integer

    <System.Runtime.InteropServices.DispId(3)> _
    Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer

    <System.Runtime.InteropServices.DispId(4)> _
    Function SetPreference(Item As Integer, Value As Double) As Integer

End Interface

''' <summary>
''' Has the same four-member layout and DispId order as the two interfaces above it.
''' </summary>
<System.Runtime.InteropServices.GuidAttribute("C7BFBC96-7DE5-434D-ABBE-3976FD8A5737")>
Public Interface cDCompColEurocode_4_2004

    <System.Runtime.InteropServices.DispId(1)> _
    Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    Function GetPreference(Item As Integer, ByRef Value As Double) As Integer

    <System.Runtime.InteropServices.DispId(3)> _
    Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer

    <System.Runtime.InteropServices.DispId(4)> _
    Function SetPreference(Item As Integer, Value As Double) As Integer

End Interface

<System.Runtime.InteropServices.GuidAttribute("A57E31FB-F7C2-4098-9B6C-D18BF8230942")>
Public Interface cDCompColIS11384_2022

    <System.Runtime.InteropServices.DispId(1)> _
    Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    Function GetPreference(Item As Integer, ByRef Value As Double) As Integer

    <System.Runtime.InteropServices.DispId(3)> _
    Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer

    <System.Runtime.InteropServices.DispId(4)> _
    Function SetPreference(Item As Integer, Value As Double) As Integer

End Interface

<System.Runtime.InteropServices.GuidAttribute("C8A15913-7C5A-4045-B3E4-1190B974A975")>
Public Interface cDCompColKDS143100_2022

    <System.Runtime.InteropServices.DispId(1)> _
    Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    Function GetPreference(Item As Integer, ByRef Value As Double) As Integer

    <System.Runtime.InteropServices.DispId(3)> _
    Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer

    <System.Runtime.InteropServices.DispId(4)> _
    Function SetPreference(Item As Integer, Value As Double) As Integer

End Interface

''' <summary>
''' Numbers its members in a different order from its neighbours: GetPreference is DispId 1 and
''' SetPreference is 2, whereas elsewhere DispId 1 is GetOverwrite. A late-bound caller that reuses
''' DispId 1 from another interface would therefore reach GetPreference here.
''' </summary>
<System.Runtime.InteropServices.GuidAttribute("CB5D3A0A-8655-4049-B31D-ECAC1640CEF2")>
Public Interface cDConcShellACI350_20

    <System.Runtime.InteropServices.DispId(1)> _
    Function GetPreference(Item As Integer, ByRef Value As Double) As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    Function SetPreference(Item As Integer, Value As Double) As Integer

    ''' <summary>
    ''' GetOverwrite is DispId 3 on this interface, not 1, and SetOverwrite follows as 4.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(3)> _
    Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer

    <System.Runtime.InteropServices.DispId(4)> _
    Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer

End Interface

''' <summary>
''' Each request is addressed by its RequestName string, and all list data crosses the boundary as
''' String arrays.
''' </summary>
<System.Runtime.InteropServices.GuidAttribute("6D4D67B0-1D68-4CA5-86CF-4780C7B0DA06")>
Public Interface cDConcreteShellDesignRequest

    ''' <summary>
    ''' Takes the groups, combos, AutoCombo flag and auto-combo cases in one call; SetGroup,
    ''' SetCombo and SetAutoCombo below take the same lists for an existing RequestName.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1)> _
    Function Add(RequestName As String, GroupList As String(), ComboList As String(), AutoCombo As Boolean, AutoComboCaseList As String()) As Integer

    ''' <summary>
    ''' Takes the current name first and the replacement second.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(2)> _
    Function ChangeName(RequestName As String, NewRequestName As String) As Integer

    <System.Runtime.InteropServices.DispId(3)> _
    Function Delete(RequestName As String) As Integer

    ''' <summary>
    ''' Returns a count and an array through a ByRef pair, so the caller supplies a variable for
    ''' each.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(4)> _
    Function GetRequestList(ByRef NumberRequest As Integer, ByRef RequestList As String()) As Integer

    <System.Runtime.InteropServices.DispId(5)> _
    Function GetGroupList(RequestName As String, ByRef NumberGroup As Integer, ByRef GroupList As String()) As Integer

    ''' <summary>
    ''' Takes only the array, with no count argument, so the array's own length is all the size
    ''' information passed in.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(6)> _
    Function SetGroup(RequestName As String, GroupList As String()) As Integer

    ''' <summary>
    ''' Follows the same count-plus-array ByRef pattern as GetGroupList.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(7)> _
    Function GetComboList(RequestName As String, ByRef NumberCombo As Integer, ByRef ComboList As String()) As Integer

    <System.Runtime.InteropServices.DispId(8)> _
    Function SetCombo(RequestName As String, ComboList As String()) As Integer

    ''' <summary>
    ''' Takes only the case list; unlike Add there is no Boolean argument here.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(9)> _
    Function SetAutoCombo(RequestName As String, AutoComboCaseList As String()) As Integer

End Interface

''' <summary>
''' Returns to the shared four-member layout, with GetOverwrite at DispId 1.
''' </summary>
<System.Runtime.InteropServices.GuidAttribute("AA5396F3-B739-4137-B99C-DA2022F967AA")>
Public Interface cDStAISC360_22

    <System.Runtime.InteropServices.DispId(1)> _
    Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    Function GetPreference(Item As Integer, ByRef Value As Double) As Integer

    <System.Runtime.InteropServices.DispId(3)> _
    Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer

    <System.Runtime.InteropServices.DispId(4)> _
    Function SetPreference(Item As Integer, Value As Double) As Integer

End Interface

<System.Runtime.InteropServices.GuidAttribute("A57A0FB5-AF73-4090-B339-D95884027CCB")>
Public Interface cDStAPI_4F_2020

    <System.Runtime.InteropServices.DispId(1)> _
    Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    Function GetPreference(Item As Integer, ByRef Value As Double) As Integer

    <System.Runtime.InteropServices.DispId(3)> _
    Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer

    <System.Runtime.InteropServices.DispId(4)> _
    Function SetPreference(Item As Integer, Value As Double) As Integer

End Interface

<System.Runtime.InteropServices.GuidAttribute("F685E5A9-C6C2-4FB5-9E41-3B7243D39A28")>
Public Interface cDStAustralian_AS4100_2020

    <System.Runtime.InteropServices.DispId(1)> _
    Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    Function GetPreference(Item As Integer, ByRef Value As Double) As Integer

    <System.Runtime.InteropServices.DispId(3)> _
    Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer

    <System.Runtime.InteropServices.DispId(4)> _
    Function SetPreference(Item As Integer, Value As Double) As Integer

End Interface

<System.Runtime.InteropServices.GuidAttribute("D1DC7436-9216-4B60-8C20-35EC1A139BB9")>
Public Interface cDStCanadian_S16_24

    <System.Runtime.InteropServices.DispId(1)> _
    Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    Function GetPreference(Item As Integer, ByRef Value As Double) As Integer

    <System.Runtime.InteropServices.DispId(3)> _
    Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer

    <System.Runtime.InteropServices.DispId(4)> _
    Function SetPreference(Item As Integer, Value As Double) As Integer

End Interface

<System.Runtime.InteropServices.GuidAttribute("84744D9C-82B7-4AC9-841C-2A12987DB182")>
Public Interface cDStEN1993_1_1_2005

    <System.Runtime.InteropServices.DispId(1)> _
    Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    Function GetPreference(Item As Integer, ByRef Value As Double) As Integer

    <System.Runtime.InteropServices.DispId(3)> _
    Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer

    <System.Runtime.InteropServices.DispId(4)> _
    Function SetPreference(Item As Integer, Value As Double) As Integer

End Interface

''' <summary>
''' Has members identical to the interface above; the two are told apart only by their GUIDs.
''' </summary>
<System.Runtime.InteropServices.GuidAttribute("923A6560-FA28-42F8-84FA-D8A1934619B2")>
Public Interface cDStEN1993_1_1_2022

    <System.Runtime.InteropServices.DispId(1)> _
    Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    Function GetPreference(Item As Integer, ByRef Value As Double) As Integer

    <System.Runtime.InteropServices.DispId(3)> _
    Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer

    <System.Runtime.InteropServices.DispId(4)> _
    Function SetPreference(Item As Integer, Value As Double) As Integer

End Interface

''' <summary>
''' Shares its member layout with cDCompColKDS143100_2022 but has its own GUID, so a COM client
''' cannot reach one through the other's identifier.
''' </summary>
<System.Runtime.InteropServices.GuidAttribute("B94791CF-5B7F-4A37-91E5-4FAAFF31EFC5")>
Public Interface cDStKDS143100_2022

    <System.Runtime.InteropServices.DispId(1)> _
    Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    Function GetPreference(Item As Integer, ByRef Value As Double) As Integer

    <System.Runtime.InteropServices.DispId(3)> _
    Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer

    <System.Runtime.InteropServices.DispId(4)> _
    Function SetPreference(Item As Integer, Value As Double) As Integer

End Interface
