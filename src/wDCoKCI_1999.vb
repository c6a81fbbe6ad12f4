Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

''' <summary>
'''  Version 1999 concrete frame design preferences and overwrites.
''' </summary>
<ComVisibleAttribute(True)>
<ClassInterface(ClassInterfaceType.None)>
Friend Class wDCoKCI_1999
    Inherits cWrapper(Of cDCoKCI_1999)
    Implements cDCoKCI_1999

    ''' <summary>
    ''' Reached only through a cDCoKCI_1999 reference; the caller's Value and ProgDet hold
    ''' whatever the inner call writes.
    ''' </summary>
    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoKCI_1999.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    ''' <summary>
    ''' This is a pure pass-through: the status and Value come from the inner GetPreference.
    ''' </summary>
    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoKCI_1999.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' Name passes unchecked, and ItemType falls back to eItemType.Objects when omitted.
    ''' </summary>
    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoKCI_1999.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    ''' <summary>
    ''' Nothing is cached or validated, and exceptions from the inner call are not caught.
    ''' </summary>
    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoKCI_1999.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' Both arguments go straight to cWrapper, and this class adds no state.
    ''' </summary>
    Public Sub New(ByVal objInner As Object, ByVal version As Double)
        MyBase.New(objInner, version)
    End Sub
End Class
