''' <summary>
''' Values start at 0, one below each DispId: LegacyStandard is 0 with DispId 1, so callers must
''' pass the value, not the DispId.
''' </summary>
<System.Runtime.InteropServices.GuidAttribute("e4ed9fdb-1056-4873-bcf9-0c28030c169c")>
Public Enum eSolidPropFormulationType As Integer
    <System.Runtime.InteropServices.DispId(1)> LegacyStandard = 0
    <System.Runtime.InteropServices.DispId(2)> LegacyQuadratic = 1
    <System.Runtime.InteropServices.DispId(3)> Standard = 2
    <System.Runtime.InteropServices.DispId(4)> Quadratic = 3
End Enum
