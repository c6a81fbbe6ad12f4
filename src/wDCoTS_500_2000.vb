Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

''' <summary>
'''  Version TS-500/2000 concrete frame design preferences and overwrites.
''' </summary>
<ComVisibleAttribute(True)>
<ClassInterface(ClassInterfaceType.None)>
Friend Class wDCoTS_500_2000
    Inherits cWrapper(Of cDCoTS_500_2000)
    Implements cDCoTS_500_2000

    ''' <summary>
    ''' Reached only through a cDCoTS_500_2000 reference; the caller's Value and ProgDet hold
    ''' what the inner call writes.
    ''' </summary>
    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoTS_500_2000.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    ''' <summary>
    ''' This is a pure pass-through: the integer status and Value come from the inner object.
    ''' </summary>
    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoTS_500_2000.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' ItemType defaults to eItemType.Objects when omitted, and Name passes through unchecked.
    ''' </summary>
    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoTS_500_2000.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    ''' <summary>
    ''' Nothing is validated or cached, and exceptions from the inner call are not caught.
    ''' </summary>
    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoTS_500_2000.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' Both arguments go straight to cWrapper, so all state sits in the base.
    ''' </summary>
    Public Sub New(ByVal objInner As Object, ByVal version As Double)
        MyBase.New(objInner, version)
    End Sub
End Class
