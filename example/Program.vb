''' <summary>
''' Does the analysis program's part: makes its design-code object (here the stand-in from
''' stubs/), hands it to the Eurocode 2-2004 wrapper, and then calls cDCoEurocode_2_2004 as a
''' client would, with the values from the command line.
''' </summary>
Module Program
    Sub Main(args As String())
        If args.Length < 5 Then
            Console.WriteLine("usage: <preference item> <value> <frame name> <overwrite item> <value>")
            Return
        End If
        CultureInfo.CurrentCulture = CultureInfo.InvariantCulture
        Dim code As cDCoEurocode_2_2004 = New wDCoEurocode_2_2004(New cDesignCodeStandIn(), 1)
        Dim preferenceItem = Integer.Parse(args(0)), preferenceValue = Double.Parse(args(1), NumberStyles.Float)
        Dim name = args(2), overwriteItem = Integer.Parse(args(3)), overwriteValue = Double.Parse(args(4), NumberStyles.Float)
        Dim value As Double, overwrite As Double, progDet As Boolean

        Console.WriteLine($"SetPreference({preferenceItem}, {preferenceValue}): status {code.SetPreference(preferenceItem, preferenceValue)}")
        Dim ret = code.GetPreference(preferenceItem, value)
        Console.WriteLine($"GetPreference({preferenceItem}): status {ret}, Value {value}")
        Console.WriteLine($"SetOverwrite(""{name}"", {overwriteItem}, {overwriteValue}): status {code.SetOverwrite(name, overwriteItem, overwriteValue)}")
        ret = code.GetOverwrite(name, overwriteItem, overwrite, progDet)
        Console.WriteLine($"GetOverwrite(""{name}"", {overwriteItem}): status {ret}, Value {overwrite}, ProgDet {progDet}")
    End Sub
End Module
