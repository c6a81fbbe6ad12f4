''' <summary>
''' Drives the 15 concrete frame design code wrappers as the analysis program joins them: each
''' wrapper is made over the program's design-code object (here the stand-in) and called through
''' the code's own interface.
''' </summary>
Public Class WrapperTests
    ''' <summary>
    ''' Func can't take ByRef parameters, so this delegate lets GetPreference write its Value into
    ''' the test's own local variable.
    ''' </summary>
    Private Delegate Function GetPreferenceCall(Item As Integer, ByRef Value As Double) As Integer
    ''' <summary>
    ''' GetOverwrite hands back two values, Value and ProgDet, through ByRef parameters, so it needs
    ''' its own delegate as well.
    ''' </summary>
    Private Delegate Function GetOverwriteCall(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer

    ''' <summary>
    ''' One client of one code's interface. SetOverwrite leaves ItemType out.
    ''' </summary>
    Private Class Client
        ''' <summary>
        ''' Holds the interface name from NameOf. Each assertion puts it in a tuple beside the
        ''' results, so a failure message shows which code went wrong.
        ''' </summary>
        Public ReadOnly Code As String
        Public ReadOnly SetPreference As Func(Of Integer, Double, Integer)
        Public ReadOnly GetPreference As GetPreferenceCall
        ''' <summary>
        ''' Has only three arguments. The clients fill it with a lambda, so the interface's optional
        ''' ItemType is left out of every call and takes its default, Objects.
        ''' </summary>
        Public ReadOnly SetOverwrite As Func(Of String, Integer, Double, Integer)
        Public ReadOnly GetOverwrite As GetOverwriteCall

        Public Sub New(code As String, setPreference As Func(Of Integer, Double, Integer), getPreference As GetPreferenceCall,
                       setOverwrite As Func(Of String, Integer, Double, Integer), getOverwrite As GetOverwriteCall)
            Me.Code = code
            Me.SetPreference = setPreference
            Me.GetPreference = getPreference
            Me.SetOverwrite = setOverwrite
            Me.GetOverwrite = getOverwrite
        End Sub
    End Class

    ''' <summary>
    ''' Each wrapper gets an object of its own, so no code reads back what another one set.
    ''' </summary>
    Private Shared Iterator Function Clients() As IEnumerable(Of Client)
        ' The variable is typed as the code's interface, so every call goes through the interface,
        ' as a client would make it. A new cDesignCodeStandIn is made each time, and the version 1
        ' passed on is not kept by cWrapper.
        Dim oCSAA23304 As cDCoCSA_A23_3_04 = New wDCoCSA_A23_3_04(New cDesignCodeStandIn(), 1)
        ' The lambda calls SetOverwrite with three arguments, so ItemType is left to its default.
        ' The other three members are bound straight to the interface methods with AddressOf.
        Yield New Client(NameOf(cDCoCSA_A23_3_04), AddressOf oCSAA23304.SetPreference, AddressOf oCSAA23304.GetPreference,
                         Function(n, i, v) oCSAA23304.SetOverwrite(n, i, v), AddressOf oCSAA23304.GetOverwrite)
        Dim oCSAA23314 As cDCoCSA_A23_3_14 = New wDCoCSA_A23_3_14(New cDesignCodeStandIn(), 1)
        Yield New Client(NameOf(cDCoCSA_A23_3_14), AddressOf oCSAA23314.SetPreference, AddressOf oCSAA23314.GetPreference,
                         Function(n, i, v) oCSAA23314.SetOverwrite(n, i, v), AddressOf oCSAA23314.GetOverwrite)
        Dim oCSAA23319 As cDCoCSA_A23_3_19 = New wDCoCSA_A23_3_19(New cDesignCodeStandIn(), 1)
        Yield New Client(NameOf(cDCoCSA_A23_3_19), AddressOf oCSAA23319.SetPreference, AddressOf oCSAA23319.GetPreference,
                         Function(n, i, v) oCSAA23319.SetOverwrite(n, i, v), AddressOf oCSAA23319.GetOverwrite)
        Dim oChinese2002 As cDCoChinese_2002 = New wDCoChinese_2002(New cDesignCodeStandIn(), 1)
        Yield New Client(NameOf(cDCoChinese_2002), AddressOf oChinese2002.SetPreference, AddressOf oChinese2002.GetPreference,
                         Function(n, i, v) oChinese2002.SetOverwrite(n, i, v), AddressOf oChinese2002.GetOverwrite)
        Dim oChinese2010 As cDCoChinese_2010 = New wDCoChinese_2010(New cDesignCodeStandIn(), 1)
        Yield New Client(NameOf(cDCoChinese_2010), AddressOf oChinese2010.SetPreference, AddressOf oChinese2010.GetPreference,
                         Function(n, i, v) oChinese2010.SetOverwrite(n, i, v), AddressOf oChinese2010.GetOverwrite)
        Dim oEurocode22004 As cDCoEurocode_2_2004 = New wDCoEurocode_2_2004(New cDesignCodeStandIn(), 1)
        Yield New Client(NameOf(cDCoEurocode_2_2004), AddressOf oEurocode22004.SetPreference, AddressOf oEurocode22004.GetPreference,
                         Function(n, i, v) oEurocode22004.SetOverwrite(n, i, v), AddressOf oEurocode22004.GetOverwrite)
        Dim oHongKongCP2013 As cDCoHong_Kong_CP_2013 = New wDCoHong_Kong_CP_2013(New cDesignCodeStandIn(), 1)
        Yield New Client(NameOf(cDCoHong_Kong_CP_2013), AddressOf oHongKongCP2013.SetPreference, AddressOf oHongKongCP2013.GetPreference,
                         Function(n, i, v) oHongKongCP2013.SetOverwrite(n, i, v), AddressOf oHongKongCP2013.GetOverwrite)
        Dim oIndianIS4562000 As cDCoIndian_IS_456_2000 = New wDCoIndian_IS_456_2000(New cDesignCodeStandIn(), 1)
        Yield New Client(NameOf(cDCoIndian_IS_456_2000), AddressOf oIndianIS4562000.SetPreference, AddressOf oIndianIS4562000.GetPreference,
                         Function(n, i, v) oIndianIS4562000.SetOverwrite(n, i, v), AddressOf oIndianIS4562000.GetOverwrite)
        Dim oItalianNTC2008C As cDCoItalianNTC2008C = New wDCoItalianNTC2008C(New cDesignCodeStandIn(), 1)
        Yield New Client(NameOf(cDCoItalianNTC2008C), AddressOf oItalianNTC2008C.SetPreference, AddressOf oItalianNTC2008C.GetPreference,
                         Function(n, i, v) oItalianNTC2008C.SetOverwrite(n, i, v), AddressOf oItalianNTC2008C.GetOverwrite)
        Dim oKCI1999 As cDCoKCI_1999 = New wDCoKCI_1999(New cDesignCodeStandIn(), 1)
        Yield New Client(NameOf(cDCoKCI_1999), AddressOf oKCI1999.SetPreference, AddressOf oKCI1999.GetPreference,
                         Function(n, i, v) oKCI1999.SetOverwrite(n, i, v), AddressOf oKCI1999.GetOverwrite)
        Dim oMexicanRCDF2004 As cDCoMexican_RCDF_2004 = New wDCoMexican_RCDF_2004(New cDesignCodeStandIn(), 1)
        Yield New Client(NameOf(cDCoMexican_RCDF_2004), AddressOf oMexicanRCDF2004.SetPreference, AddressOf oMexicanRCDF2004.GetPreference,
                         Function(n, i, v) oMexicanRCDF2004.SetOverwrite(n, i, v), AddressOf oMexicanRCDF2004.GetOverwrite)
        Dim oNZS31012006 As cDCoNZS_3101_2006 = New wDCoNZS_3101_2006(New cDesignCodeStandIn(), 1)
        Yield New Client(NameOf(cDCoNZS_3101_2006), AddressOf oNZS31012006.SetPreference, AddressOf oNZS31012006.GetPreference,
                         Function(n, i, v) oNZS31012006.SetOverwrite(n, i, v), AddressOf oNZS31012006.GetOverwrite)
        Dim oSP63133302011 As cDCoSP63133302011 = New wDCoSP63133302011(New cDesignCodeStandIn(), 1)
        Yield New Client(NameOf(cDCoSP63133302011), AddressOf oSP63133302011.SetPreference, AddressOf oSP63133302011.GetPreference,
                         Function(n, i, v) oSP63133302011.SetOverwrite(n, i, v), AddressOf oSP63133302011.GetOverwrite)
        Dim oSingaporeCP6599 As cDCoSingapore_CP_65_99 = New wDCoSingapore_CP_65_99(New cDesignCodeStandIn(), 1)
        Yield New Client(NameOf(cDCoSingapore_CP_65_99), AddressOf oSingaporeCP6599.SetPreference, AddressOf oSingaporeCP6599.GetPreference,
                         Function(n, i, v) oSingaporeCP6599.SetOverwrite(n, i, v), AddressOf oSingaporeCP6599.GetOverwrite)
        Dim oTS5002000 As cDCoTS_500_2000 = New wDCoTS_500_2000(New cDesignCodeStandIn(), 1)
        Yield New Client(NameOf(cDCoTS_500_2000), AddressOf oTS5002000.SetPreference, AddressOf oTS5002000.GetPreference,
                         Function(n, i, v) oTS5002000.SetOverwrite(n, i, v), AddressOf oTS5002000.GetOverwrite)
    End Function

    <Fact>
    Public Sub PreferenceSetIsReadBackThroughEachWrapper()
        ' Clients() is an iterator, so each test that calls it gets fresh wrappers and fresh
        ' stores. No setting from one test carries into another.
        For Each c In Clients()
            Dim value As Double
            ' cDesignCodeStandIn's SetPreference returns 0 for any Item, so a non-zero status here
            ' comes from the path between the interface and that object.
            Assert.Equal((c.Code, 0), (c.Code, c.SetPreference(3, 0.75)))
            ' Tuple elements are evaluated left to right, so GetPreference runs before value is
            ' read. Value then holds the 0.75 stored under Item 3 by the line before.
            Assert.Equal((c.Code, 0, 0.75), (c.Code, c.GetPreference(3, value), value))
        Next
    End Sub

    <Fact>
    Public Sub OverwriteSetIsReadBackThroughEachWrapper()
        For Each c In Clients()
            Dim value As Double
            ' Starting at True means the expected False can only appear if GetOverwrite wrote
            ' ProgDet. cDesignCodeStandIn sets ProgDet to Not found, and here key ("F1", 2) was
            ' just stored.
            Dim progDet As Boolean = True
            Assert.Equal((c.Code, 0), (c.Code, c.SetOverwrite("F1", 2, 1.5)))
            ' Value comes back as 1.5, the value stored under Name "F1" and Item 2; a different
            ' Name or Item would miss that key.
            Assert.Equal((c.Code, 0, 1.5, False), (c.Code, c.GetOverwrite("F1", 2, value, progDet), value, progDet))
        Next
    End Sub

    <Fact>
    Public Sub FailingStatusComesBackThroughEachWrapper()
        ' Each client's object is new, so nothing has been stored in it. That is what makes the
        ' lookups below fail.
        For Each c In Clients()
            Dim value As Double
            Dim progDet As Boolean
            ' Item 3 was never set on this object, so TryGetValue finds nothing and the status is
            ' 1.
            Assert.Equal((c.Code, 1), (c.Code, c.GetPreference(3, value)))
            ' An empty Name returns 1 before anything is stored, so no overwrite is kept under "".
            Assert.Equal((c.Code, 1), (c.Code, c.SetOverwrite("", 2, 1.5)))
            ' The empty-Name check returns 1 before Value or ProgDet is written, so both keep
            ' whatever they held before the call.
            Assert.Equal((c.Code, 1), (c.Code, c.GetOverwrite("", 2, value, progDet)))
        Next
    End Sub
End Class
