''' <summary>
''' Defines two COM-visible enums, numbered from 1, whose DispIds equal their values. An unassigned
''' variable of either type holds 0, which matches no named member.
''' </summary>
<System.Runtime.InteropServices.GuidAttribute("f30e45d8-5f62-4543-b3f5-8610ea1f7370")>
Public Enum eHingeDistributionType As Integer
    <System.Runtime.InteropServices.DispId(1)> NonlinearBeamColumn = 1
    <System.Runtime.InteropServices.DispId(2)> DistributedPlasticity = 2
    <System.Runtime.InteropServices.DispId(3)> EqualSpacing = 3
    <System.Runtime.InteropServices.DispId(4)> ContinuousSupport = 4
    <System.Runtime.InteropServices.DispId(5)> UserDefined = 5
End Enum

<System.Runtime.InteropServices.GuidAttribute("b8e8015c-bebd-4ec8-bf74-8f34da8ad80a")>
Public Enum eHingeLengthOverwriteType As Integer
    ''' <summary>
    ''' None is 1, not 0, so callers must pass 1 to select it.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1)> None = 1
    <System.Runtime.InteropServices.DispId(2)> Absolute = 2
    <System.Runtime.InteropServices.DispId(3)> Relative = 3
End Enum
