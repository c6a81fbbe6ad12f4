''' <summary>
''' Stand-in for the analysis program, which can't be had here: a plain version of its own
''' design-code object, the one a wrapper forwards to. One object serves the 15 concrete frame
''' codes that have wrappers. It keeps each preference by Item and each overwrite by Name and
''' Item, and gives back what was set. Calls return 0 when done, and 1 for a preference Item it
''' does not hold or an overwrite with an empty Name. An overwrite never set reads as program
''' determined (ProgDet True).
''' </summary>
Public Class cDesignCodeStandIn
    Implements cDCoCSA_A23_3_04, cDCoCSA_A23_3_14, cDCoCSA_A23_3_19, cDCoChinese_2002, cDCoChinese_2010,
        cDCoEurocode_2_2004, cDCoHong_Kong_CP_2013, cDCoIndian_IS_456_2000, cDCoItalianNTC2008C, cDCoKCI_1999,
        cDCoMexican_RCDF_2004, cDCoNZS_3101_2006, cDCoSP63133302011, cDCoSingapore_CP_65_99, cDCoTS_500_2000

    Private ReadOnly Preferences As New Dictionary(Of Integer, Double)
    Private ReadOnly Overwrites As New Dictionary(Of (String, Integer), Double)

    Public Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer _
        Implements cDCoCSA_A23_3_04.GetPreference,
            cDCoCSA_A23_3_14.GetPreference,
            cDCoCSA_A23_3_19.GetPreference,
            cDCoChinese_2002.GetPreference,
            cDCoChinese_2010.GetPreference,
            cDCoEurocode_2_2004.GetPreference,
            cDCoHong_Kong_CP_2013.GetPreference,
            cDCoIndian_IS_456_2000.GetPreference,
            cDCoItalianNTC2008C.GetPreference,
            cDCoKCI_1999.GetPreference,
            cDCoMexican_RCDF_2004.GetPreference,
            cDCoNZS_3101_2006.GetPreference,
            cDCoSP63133302011.GetPreference,
            cDCoSingapore_CP_65_99.GetPreference,
            cDCoTS_500_2000.GetPreference
        Return If(Preferences.TryGetValue(Item, Value), 0, 1)
    End Function

    Public Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer _
        Implements cDCoCSA_A23_3_04.SetPreference,
            cDCoCSA_A23_3_14.SetPreference,
            cDCoCSA_A23_3_19.SetPreference,
            cDCoChinese_2002.SetPreference,
            cDCoChinese_2010.SetPreference,
            cDCoEurocode_2_2004.SetPreference,
            cDCoHong_Kong_CP_2013.SetPreference,
            cDCoIndian_IS_456_2000.SetPreference,
            cDCoItalianNTC2008C.SetPreference,
            cDCoKCI_1999.SetPreference,
            cDCoMexican_RCDF_2004.SetPreference,
            cDCoNZS_3101_2006.SetPreference,
            cDCoSP63133302011.SetPreference,
            cDCoSingapore_CP_65_99.SetPreference,
            cDCoTS_500_2000.SetPreference
        Preferences(Item) = Value
        Return 0
    End Function

    Public Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer _
        Implements cDCoCSA_A23_3_04.GetOverwrite,
            cDCoCSA_A23_3_14.GetOverwrite,
            cDCoCSA_A23_3_19.GetOverwrite,
            cDCoChinese_2002.GetOverwrite,
            cDCoChinese_2010.GetOverwrite,
            cDCoEurocode_2_2004.GetOverwrite,
            cDCoHong_Kong_CP_2013.GetOverwrite,
            cDCoIndian_IS_456_2000.GetOverwrite,
            cDCoItalianNTC2008C.GetOverwrite,
            cDCoKCI_1999.GetOverwrite,
            cDCoMexican_RCDF_2004.GetOverwrite,
            cDCoNZS_3101_2006.GetOverwrite,
            cDCoSP63133302011.GetOverwrite,
            cDCoSingapore_CP_65_99.GetOverwrite,
            cDCoTS_500_2000.GetOverwrite
        If String.IsNullOrEmpty(Name) Then Return 1
        ProgDet = Not Overwrites.TryGetValue((Name, Item), Value)
        Return 0
    End Function

    Public Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer _
        Implements cDCoCSA_A23_3_04.SetOverwrite,
            cDCoCSA_A23_3_14.SetOverwrite,
            cDCoCSA_A23_3_19.SetOverwrite,
            cDCoChinese_2002.SetOverwrite,
            cDCoChinese_2010.SetOverwrite,
            cDCoEurocode_2_2004.SetOverwrite,
            cDCoHong_Kong_CP_2013.SetOverwrite,
            cDCoIndian_IS_456_2000.SetOverwrite,
            cDCoItalianNTC2008C.SetOverwrite,
            cDCoKCI_1999.SetOverwrite,
            cDCoMexican_RCDF_2004.SetOverwrite,
            cDCoNZS_3101_2006.SetOverwrite,
            cDCoSP63133302011.SetOverwrite,
            cDCoSingapore_CP_65_99.SetOverwrite,
            cDCoTS_500_2000.SetOverwrite
        If String.IsNullOrEmpty(Name) Then Return 1
        Overwrites((Name, Item)) = Value
        Return 0
    End Function
End Class
