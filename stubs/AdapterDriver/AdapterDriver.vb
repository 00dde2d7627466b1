' Stands in for the display driver. On a real machine the driver fills the first display
' adapter's key (instance 0000 under the display-adapter class key in ControlSet001) when it is
' installed. Run before the program, this writes that key the way the driver leaves it, and only
' when the key is absent, so what the program wrote since stays as it is.
Module AdapterDriver
    Const Adapter As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"

    Sub Main()
        If Registry.LocalMachine.OpenSubKey("SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000") IsNot Nothing Then Return

        ' Identity strings.
        Registry.SetValue(Adapter, "Catalyst_Version", "12.10")
        Registry.SetValue(Adapter, "DriverVersion", "9.2.0.0")
        Registry.SetValue(Adapter, "ReleaseVersion", "8.01.01.1278")
        Registry.SetValue(Adapter, "InfSection", "ati2mtag_NI")
        Registry.SetValue(Adapter, "ProviderName", "Advanced Micro Devices, Inc.")
        Registry.SetValue(Adapter & "\Settings", "Device Description", "AMD Radeon HD 6800 Series")

        ' Hardware strings in UTF-16LE, and the video memory in bytes.
        Registry.SetValue(Adapter, "HardwareInformation.BiosString", Encoding.Unicode.GetBytes("113-C2180100-101"), RegistryValueKind.Binary)
        Registry.SetValue(Adapter, "HardwareInformation.ChipType", Encoding.Unicode.GetBytes("ATI display adapter (0x6739)"), RegistryValueKind.Binary)
        Registry.SetValue(Adapter, "HardwareInformation.DacType", Encoding.Unicode.GetBytes("Internal DAC(400MHz)"), RegistryValueKind.Binary)
        Registry.SetValue(Adapter, "HardwareInformation.MemorySize", 1073741824, RegistryValueKind.DWord)

        ' Switches and counts kept as numbers in the adapter key.
        For Each v As String() In {New String() {"EnableUlps", "1"}, New String() {"DisableOGL10BitPixelFormats", "0"},
                                   New String() {"MTEnable", "0"}, New String() {"MTMinWorkerThreads", "2"},
                                   New String() {"MTMaxWorkerThreads", "4"}, New String() {"OGLConvertTextures32To16", "0"},
                                   New String() {"DisableForceUvdToSclk", "0"}, New String() {"DisablePCIEx1LaneUVD", "1"},
                                   New String() {"PP_ULPSDelayIntervalInMilliSeconds", "30000"}, New String() {"AnisotropyOptimise", "1"},
                                   New String() {"TrilinearOptimise", "1"}, New String() {"ForceDirtyAll", "0"},
                                   New String() {"ClipOptimizations", "1"}}
            Registry.SetValue(Adapter, v(0), CInt(v(1)), RegistryValueKind.DWord)
        Next

        ' Tuning values kept under UMD as the digit bytes of their text, zero bytes after.
        For Each v As String() In {New String() {"CatalystAI", "1", "4"}, New String() {"TFQ", "0", "2"},
                                   New String() {"SurfaceFormatReplacements", "1", "2"}, New String() {"EnableTripleBuffering", "0", "4"},
                                   New String() {"ExportCompressedTex", "1", "4"}, New String() {"ForceZBufferDepth", "0", "4"},
                                   New String() {"ForceZBufferDepth_SET", "0 16 24", "8"}, New String() {"GI", "1", "4"},
                                   New String() {"HighQualityAF", "1", "2"}, New String() {"TextureLod", "0", "4"},
                                   New String() {"TextureOpt", "0", "4"}, New String() {"MLF", "0", "2"},
                                   New String() {"ASD", "-" & ChrW(0) & "1", "4"}, New String() {"ASE", "0", "2"},
                                   New String() {"ASTT", "0", "2"}, New String() {"AAF", "0", "2"},
                                   New String() {"AntiAliasSamples", "0", "2"}, New String() {"AntiAlias", "1", "2"},
                                   New String() {"AnisoDegree", "0", "2"}, New String() {"MVPUMode", "0", "4"},
                                   New String() {"EQAA", "0", "2"}}
            Registry.SetValue(Adapter & "\UMD", v(0), Encoding.ASCII.GetBytes(v(1).PadRight(CInt(v(2)), ChrW(0))), RegistryValueKind.Binary)
        Next
    End Sub
End Module
