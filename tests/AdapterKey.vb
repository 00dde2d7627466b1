' The first display adapter's key as Form1 reads it, set up by each test. The test command points
' Mono's machine registry at a folder of its own, so the machine's key is never touched.
Module AdapterKey
    Public Const Key As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"

    ' Every value that Form1_Load converts to a number, at 0, and the hardware strings.
    Public Sub Seed()
        Registry.LocalMachine.DeleteSubKeyTree(Key.Substring(19), False)
        For Each n As String In {"EnableUlps", "DisableOGL10BitPixelFormats", "MTEnable", "MTMinWorkerThreads", "MTMaxWorkerThreads",
                                 "OGLConvertTextures32To16", "DisableForceUvdToSclk", "DisablePCIEx1LaneUVD", "PP_ULPSDelayIntervalInMilliSeconds",
                                 "AnisotropyOptimise", "TrilinearOptimise", "ForceDirtyAll", "ClipOptimizations"}
            Registry.SetValue(Key, n, 0, RegistryValueKind.DWord)
        Next
        For Each n As String In {"CatalystAI", "TFQ", "SurfaceFormatReplacements", "EnableTripleBuffering", "ExportCompressedTex",
                                 "ForceZBufferDepth", "ForceZBufferDepth_SET", "GI", "HighQualityAF", "TextureLod", "TextureOpt", "MLF",
                                 "ASD", "ASE", "ASTT", "AAF", "AntiAliasSamples", "AntiAlias", "AnisoDegree", "MVPUMode", "EQAA"}
            Registry.SetValue(Key & "\UMD", n, New Byte() {48, 0}, RegistryValueKind.Binary)
        Next
        Registry.SetValue(Key, "HardwareInformation.BiosString", Text.Encoding.Unicode.GetBytes("113-B00"), RegistryValueKind.Binary)
        Registry.SetValue(Key, "HardwareInformation.ChipType", Text.Encoding.Unicode.GetBytes("Chip"), RegistryValueKind.Binary)
        Registry.SetValue(Key, "HardwareInformation.DacType", Text.Encoding.Unicode.GetBytes("DAC"), RegistryValueKind.Binary)
        Registry.SetValue(Key, "HardwareInformation.MemorySize", &H80000000, RegistryValueKind.DWord)
    End Sub

    ' A form shown over the key, so that Form1_Load has run.
    Public Function Shown() As soldeto.Form1
        Dim f As New soldeto.Form1()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Public Function Umd(ByVal name As String) As Byte()
        Return CType(Registry.GetValue(Key & "\UMD", name, Nothing), Byte())
    End Function

    Public Function UmdText(ByVal name As String) As String
        Return Text.Encoding.ASCII.GetString(Umd(name)).Replace(ChrW(0), ".")
    End Function
End Module
