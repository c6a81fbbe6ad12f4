''' <summary>
''' Which items a SetOverwrite applies to. Objects, the default of every SetOverwrite, is the
''' only member the design code interfaces use.
''' </summary>
<System.Runtime.InteropServices.GuidAttribute("63303b08-bb8b-4310-aec1-af94f4131eb5")>
Public Enum eItemType As Integer
    <System.Runtime.InteropServices.DispId(1)> Objects = 0
End Enum
