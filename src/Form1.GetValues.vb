Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the whole panel in one pass from the first display adapter's registry key: driver
    ''' identity first, then hardware strings, then each tuning value. There is no error handling,
    ''' so an exception in any step leaves all later boxes and drop-downs as they were.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The class GUID is the Windows display-adapter device class, and 0000 is the first
        ' adapter under it, so only that adapter is ever read. The "" default keeps the box empty
        ' when the value is missing, and a Nothing result from a missing key also shows as an
        ' empty box.
        TextBox1.Text = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "Catalyst_Version", "")
        ' Device Description is read from the Settings subkey, one level below the other identity
        ' values.
        TextBox2.Text = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\Settings", "Device Description", "")
        ' Every path in this handler names ControlSet001 directly rather than the
        ' CurrentControlSet link, so all reads and writes go to that numbered set whichever set
        ' Windows has marked active. Changing the path here means changing it in every check,
        ' write and read below, since each call spells out the full key.
        TextBox3.Text = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "DriverVersion", "")
        ' ReleaseVersion sits beside Catalyst_Version and DriverVersion in the adapter key. None
        ' of these six identity reads writes anything to the registry; writing starts only with
        ' the marker checks further down, so this first group changes nothing even when run
        ' repeatedly.
        TextBox4.Text = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "ReleaseVersion", "")
        ' The Object from GetValue goes through Visual Basic's late-bound String conversion. A
        ' string value shows as stored and a DWORD shows as decimal digits, but a value stored as
        ' binary does not convert to String, and that conversion would throw and end the handler
        ' here.
        TextBox5.Text = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "InfSection", "")
        TextBox6.Text = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "ProviderName", "")

        ' Declared as Object because GetValue hands back whatever type the registry holds: Byte()
        ' for REG_BINARY, String for REG_SZ, Integer for REG_DWORD, or Nothing when the value or
        ' key is missing.
        Dim Bios As Object
        Dim Bios_Converted As String
        ' No marker is created for this value. When it or the key is missing, GetValue gives
        ' Nothing and an empty array is decoded, so the box is left empty.
        Bios = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "HardwareInformation.BiosString", Nothing)
        ' The bytes are decoded as UTF-16 with two bytes per character, so a 16-byte value becomes
        ' 8 characters.
        Bios_Converted = System.Text.Encoding.Unicode.GetString(If(CType(Bios, Byte()), New Byte() {}))
        ' The decoded text goes into the box unchanged. Nothing is trimmed, so any NUL characters
        ' that the stored bytes decode to stay in the string that the box receives.
        TextBox20.Text = Bios_Converted

        Dim GPU_Chip As Object
        Dim GPU_Chip_Converted As String
        ' The chip type and the DAC type below are read and decoded the same way as the BIOS
        ' string.
        GPU_Chip = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "HardwareInformation.ChipType", Nothing)
        ' CType to Byte() succeeds only for a binary value or for Nothing. If ChipType exists with
        ' another registry type, such as a string, the cast throws, and neither TextBox21 nor any
        ' later box is filled.
        GPU_Chip_Converted = System.Text.Encoding.Unicode.GetString(If(CType(GPU_Chip, Byte()), New Byte() {}))
        TextBox21.Text = GPU_Chip_Converted

        Dim DAC As Object
        Dim DAC_Converted As String
        DAC = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "HardwareInformation.DacType", Nothing)
        DAC_Converted = System.Text.Encoding.Unicode.GetString(If(CType(DAC, Byte()), New Byte() {}))
        ' TextBox20 to TextBox22 are the only boxes filled by UTF-16 decoding. Every later value
        ' is decoded as ASCII or converted to a number, so the same four bytes that give two
        ' characters here would give four characters in the boxes below.
        TextBox22.Text = DAC_Converted

        ' The pattern is check, create, then read. The marker is written only when the value is
        ' absent, so an existing driver setting is never overwritten. GetValue returns Nothing
        ' both when the value is missing and when the UMD key is missing, so either case leads to
        ' creation.
        If IsNothing(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "CatalystAI", Nothing)) Then
            ' The marker is a four-byte REG_BINARY value. SetValue also creates the UMD subkey if
            ' it is missing. Writing under HKEY_LOCAL_MACHINE needs administrator rights, and
            ' without them SetValue throws and the rest of the handler does not run.
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "CatalystAI", New Byte() {&H44, &H4E, &H41, &O40}, Microsoft.Win32.RegistryValueKind.Binary)
        End If

        ' Like Bios, this is Object because the stored type is not fixed. A value the driver
        ' already holds is left exactly as found, while a value created a few lines above is a
        ' byte array.
        Dim CatalystAI As Object
        ' Each value gets its own ASCIIEncoding instance. They all decode the same way, because
        ' GetString keeps no state between calls, so the result does not depend on which instance
        ' is used.
        Dim ASCIIEncoding_CatalystAI As New System.Text.ASCIIEncoding()
        Dim CatalystAI_Converted As String
        ' The value is read again rather than reusing the check's result, because it may have just
        ' been created.
        CatalystAI = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "CatalystAI", Nothing)
        ' The late-bound GetString needs the stored value to be a byte array. Each byte becomes
        ' one ASCII character, so the four marker bytes show as four characters, and any byte
        ' above 127 shows as '?'.
        CatalystAI_Converted = ASCIIEncoding_CatalystAI.GetString(CatalystAI)
        ' After a first run on an adapter that lacks CatalystAI, this box shows the four marker
        ' characters. A value the driver wrote itself shows its own bytes as text instead.
        TextBox13.Text = CatalystAI_Converted

        ' TFQ repeats the check, create and read steps. Because the check is made per value, a UMD
        ' key that already holds some of these values gets markers only for the ones that are
        ' missing, and the existing ones keep their contents.
        If IsNothing(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "TFQ", Nothing)) Then
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "TFQ", New Byte() {&H44, &H4E, &H41, &O40}, Microsoft.Win32.RegistryValueKind.Binary)
        End If

        Dim TFQ As Object
        Dim ASCIIEncoding_TFQ As New System.Text.ASCIIEncoding()
        Dim TFQ_Converted As String
        TFQ = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "TFQ", Nothing)
        TFQ_Converted = ASCIIEncoding_TFQ.GetString(TFQ)
        ' Box numbers do not follow the order of the reads: TFQ goes to TextBox27, and the next
        ' two values go to TextBox28 and TextBox8. A box is tied to its value only by this
        ' assignment, so moving or renaming a box means finding its line by value name.
        TextBox27.Text = TFQ_Converted

        ' Once this marker exists, later clicks skip the SetValue. The handler therefore writes
        ' only on the first run against a given adapter, or again after a value has been deleted,
        ' and repeated clicks after that only read.
        If IsNothing(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "SurfaceFormatReplacements", Nothing)) Then
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "SurfaceFormatReplacements", New Byte() {&H44, &H4E, &H41, &O40}, Microsoft.Win32.RegistryValueKind.Binary)
        End If

        Dim SurfaceFormatReplacements As Object
        Dim ASCIIEncoding_SurfaceFormatReplacements As New System.Text.ASCIIEncoding()
        Dim SurfaceFormatReplacements_Converted As String
        SurfaceFormatReplacements = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "SurfaceFormatReplacements", Nothing)
        SurfaceFormatReplacements_Converted = ASCIIEncoding_SurfaceFormatReplacements.GetString(SurfaceFormatReplacements)
        TextBox28.Text = SurfaceFormatReplacements_Converted

        If IsNothing(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "EnableTripleBuffering", Nothing)) Then
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "EnableTripleBuffering", New Byte() {&H44, &H4E, &H41, &O40}, Microsoft.Win32.RegistryValueKind.Binary)
        End If

        Dim EnableTripleBuffering As Object
        Dim ASCIIEncoding_EnableTripleBuffering As New System.Text.ASCIIEncoding()
        Dim EnableTripleBuffering_Converted As String
        EnableTripleBuffering = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "EnableTripleBuffering", Nothing)
        ' A REG_BINARY value holding the single byte 0x31 decodes to the one character "1". A
        ' driver value stored as ASCII digits therefore reads back as a plain number in the box,
        ' while the created marker reads back as four characters.
        EnableTripleBuffering_Converted = ASCIIEncoding_EnableTripleBuffering.GetString(EnableTripleBuffering)
        TextBox8.Text = EnableTripleBuffering_Converted

        If IsNothing(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "ExportCompressedTex", Nothing)) Then
            ' Every created value in this handler carries the same four bytes. Boxes for different
            ' values that were all created on the first run therefore show identical text.
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "ExportCompressedTex", New Byte() {&H44, &H4E, &H41, &O40}, Microsoft.Win32.RegistryValueKind.Binary)
        End If

        Dim ExportCompressedTex As Object
        Dim ASCIIEncoding_ExportCompressedTex As New System.Text.ASCIIEncoding()
        Dim ExportCompressedTex_Converted As String
        ExportCompressedTex = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "ExportCompressedTex", Nothing)
        ExportCompressedTex_Converted = ASCIIEncoding_ExportCompressedTex.GetString(ExportCompressedTex)
        TextBox9.Text = ExportCompressedTex_Converted

        If IsNothing(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "ForceZBufferDepth", Nothing)) Then
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "ForceZBufferDepth", New Byte() {&H44, &H4E, &H41, &O40}, Microsoft.Win32.RegistryValueKind.Binary)
        End If

        Dim ForceZBufferDepth As Object
        Dim ASCIIEncoding_ForceZBufferDepth As New System.Text.ASCIIEncoding()
        Dim ForceZBufferDepth_Converted As String
        ForceZBufferDepth = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "ForceZBufferDepth", Nothing)
        ForceZBufferDepth_Converted = ASCIIEncoding_ForceZBufferDepth.GetString(ForceZBufferDepth)
        TextBox14.Text = ForceZBufferDepth_Converted

        ' ForceZBufferDepth_SET is a separate value with its own marker. Creating or reading
        ' either value of the pair never touches the other, so one can hold a driver setting while
        ' the other holds the marker.
        If IsNothing(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "ForceZBufferDepth_SET", Nothing)) Then
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "ForceZBufferDepth_SET", New Byte() {&H44, &H4E, &H41, &O40}, Microsoft.Win32.RegistryValueKind.Binary)
        End If

        Dim ForceZBufferDepth_SET As Object
        Dim ASCIIEncoding_ForceZBufferDepth_SET As New System.Text.ASCIIEncoding()
        Dim ForceZBufferDepth_SET_Converted As String
        ForceZBufferDepth_SET = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "ForceZBufferDepth_SET", Nothing)
        ForceZBufferDepth_SET_Converted = ASCIIEncoding_ForceZBufferDepth_SET.GetString(ForceZBufferDepth_SET)
        TextBox15.Text = ForceZBufferDepth_SET_Converted

        ' GI, HighQualityAF, TextureLod and TextureOpt below are display-only. Each box is filled
        ' once, and nothing else in this handler reads it back.
        If IsNothing(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "GI", Nothing)) Then
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "GI", New Byte() {&H44, &H4E, &H41, &O40}, Microsoft.Win32.RegistryValueKind.Binary)
        End If

        Dim GI As Object
        Dim ASCIIEncoding_GI As New System.Text.ASCIIEncoding()
        Dim GI_Converted As String
        GI = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "GI", Nothing)
        GI_Converted = ASCIIEncoding_GI.GetString(GI)
        TextBox11.Text = GI_Converted

        ' HighQualityAF is a UMD value separate from AnisoDegree. This handler does not relate the
        ' two, and only AnisoDegree selects a ComboBox5 entry.
        If IsNothing(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "HighQualityAF", Nothing)) Then
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "HighQualityAF", New Byte() {&H44, &H4E, &H41, &O40}, Microsoft.Win32.RegistryValueKind.Binary)
        End If

        Dim HighQualityAF As Object
        Dim ASCIIEncoding_HighQualityAF As New System.Text.ASCIIEncoding()
        Dim HighQualityAF_Converted As String
        HighQualityAF = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "HighQualityAF", Nothing)
        HighQualityAF_Converted = ASCIIEncoding_HighQualityAF.GetString(HighQualityAF)
        TextBox12.Text = HighQualityAF_Converted

        ' TextureLod and TextureOpt each have their own marker. Creating one does not depend on
        ' the other existing, and each fills its own box (TextBox7 and TextBox10).
        If IsNothing(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "TextureLod", Nothing)) Then
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "TextureLod", New Byte() {&H44, &H4E, &H41, &O40}, Microsoft.Win32.RegistryValueKind.Binary)
        End If

        Dim TextureLod As Object
        Dim ASCIIEncoding_TextureLod As New System.Text.ASCIIEncoding()
        Dim TextureLod_Converted As String
        TextureLod = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "TextureLod", Nothing)
        TextureLod_Converted = ASCIIEncoding_TextureLod.GetString(TextureLod)
        TextBox7.Text = TextureLod_Converted

        If IsNothing(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "TextureOpt", Nothing)) Then
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "TextureOpt", New Byte() {&H44, &H4E, &H41, &O40}, Microsoft.Win32.RegistryValueKind.Binary)
        End If

        Dim TextureOpt As Object
        Dim ASCIIEncoding_TextureOpt As New System.Text.ASCIIEncoding()
        Dim TextureOpt_Converted As String
        TextureOpt = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "TextureOpt", Nothing)
        TextureOpt_Converted = ASCIIEncoding_TextureOpt.GetString(TextureOpt)
        TextBox10.Text = TextureOpt_Converted

        ' EnableUlps is checked and created at the adapter key, not under UMD. The marker is
        ' therefore written next to driver values such as DriverVersion, and this is the first
        ' write this handler can make outside the UMD subkey.
        If IsNothing(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "EnableUlps", Nothing)) Then
            ' Because the marker is binary, a first run turns a missing EnableUlps into a byte
            ' array. The TypeOf test below then takes the ASCII branch instead of CLng, both on
            ' that run and on later runs while the marker stays.
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "EnableUlps", New Byte() {&H44, &H4E, &H41, &O40}, Microsoft.Win32.RegistryValueKind.Binary)
        End If

        Dim EnableUlps As Object
        Dim ASCIIEncoding_EnableUlps As New System.Text.ASCIIEncoding()
        ' Values at the adapter key itself are taken as numbers instead of being decoded as text.
        ' A stored number is converted to Long and the box shows it in decimal; the placeholder,
        ' a byte array, is decoded as ASCII text like the UMD values.
        Dim EnableUlps_Converted As Object
        ' A REG_DWORD comes back as a signed Integer, so a stored 0xFFFFFFFF arrives as -1 and
        ' CLng keeps it as -1. A REG_SZ holding digits also takes the CLng branch, where "1"
        ' becomes 1, while text that is not a number makes CLng throw.
        EnableUlps = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "EnableUlps", Nothing)
        ' The three-operand If evaluates only the branch it chooses. CLng never receives a byte
        ' array, and GetString never receives a number. The result is held as Object until the box
        ' assignment turns it into text.
        EnableUlps_Converted = If(TypeOf EnableUlps Is Byte(), ASCIIEncoding_EnableUlps.GetString(EnableUlps), CLng(EnableUlps))
        TextBox25.Text = EnableUlps_Converted

        ' MLF goes back to the UMD key and to the plain ASCII decode. A DWORD stored here does not
        ' get the numeric branch used for EnableUlps, because the GetString call below is made
        ' without any type test.
        If IsNothing(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "MLF", Nothing)) Then
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "MLF", New Byte() {&H44, &H4E, &H41, &O40}, Microsoft.Win32.RegistryValueKind.Binary)
        End If

        Dim MLF As Object
        Dim ASCIIEncoding_MLF As New System.Text.ASCIIEncoding()
        Dim MLF_Converted As String
        MLF = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "MLF", Nothing)
        MLF_Converted = ASCIIEncoding_MLF.GetString(MLF)
        TextBox26.Text = MLF_Converted

        ' ASD, ASE and ASTT are all created before any of them is read, and they are then decoded
        ' together below.
        If IsNothing(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "ASD", Nothing)) Then
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "ASD", New Byte() {&H44, &H4E, &H41, &O40}, Microsoft.Win32.RegistryValueKind.Binary)
        End If

        If IsNothing(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "ASE", Nothing)) Then
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "ASE", New Byte() {&H44, &H4E, &H41, &O40}, Microsoft.Win32.RegistryValueKind.Binary)
        End If

        If IsNothing(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "ASTT", Nothing)) Then
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "ASTT", New Byte() {&H44, &H4E, &H41, &O40}, Microsoft.Win32.RegistryValueKind.Binary)
        End If

        Dim ASD As Object
        Dim ASE As Object
        Dim ASTT As Object

        ' All three reads come after all three creations. Once the SetValue calls above have
        ' succeeded, none of these reads can return Nothing because of a missing value.
        ASD = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "ASD", Nothing)
        ASE = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "ASE", Nothing)
        ASTT = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "ASTT", Nothing)

        Dim ASCIIEncoding_ASD As New System.Text.ASCIIEncoding()
        Dim ASCIIEncoding_ASE As New System.Text.ASCIIEncoding()
        Dim ASCIIEncoding_ASTT As New System.Text.ASCIIEncoding()

        Dim ASD_Converted As String
        Dim ASE_Converted As String
        Dim ASTT_Converted As String

        ' ASD is shown but does not affect the AA mode. Only ASE and ASTT choose the ComboBox1
        ' entry.
        ASD_Converted = ASCIIEncoding_ASD.GetString(ASD)
        ' The drop-down tests below read these boxes' text, not the ASE and ASTT objects. The
        ' boxes must therefore be filled before the tests run, and the assignments to TextBox29
        ' and TextBox30 cannot be moved below them.
        TextBox24.Text = ASD_Converted
        ASE_Converted = ASCIIEncoding_ASE.GetString(ASE)
        TextBox29.Text = ASE_Converted
        ASTT_Converted = ASCIIEncoding_ASTT.GetString(ASTT)
        TextBox30.Text = ASTT_Converted

        ' Each comparison converts the box's text to a number; text that is no number, such as the
        ' placeholder, matches nothing. The three pairs exclude each other. Any other pair, such as
        ' ASE 1 with ASTT 0, leaves ComboBox1 as it was.
        If Number(TextBox29.Text) = 0 And Number(TextBox30.Text) = 0 Then
            ComboBox1.SelectedItem = "Multi-sample AA"
            ' SelectedIndex is assigned after SelectedItem, so the index decides the final
            ' selection even if the item text is not in the list. Every drop-down below follows
            ' this order.
            ComboBox1.SelectedIndex = 0
        End If

        ' For example, ASE stored as the single byte 0x30 and ASTT as 0x31 decode to "0" and "1",
        ' so this branch sets index 1.
        If Number(TextBox29.Text) = 0 And Number(TextBox30.Text) = 1 Then
            ComboBox1.SelectedItem = "Adaptive Multi-sample AA"
            ComboBox1.SelectedIndex = 1
        End If

        ' When ASE and ASTT are both 1, this branch sets index 2, the last of the three modes.
        If Number(TextBox29.Text) = 1 And Number(TextBox30.Text) = 1 Then
            ComboBox1.SelectedItem = "Super-sample AA"
            ComboBox1.SelectedIndex = 2
        End If

        If IsNothing(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "AAF", Nothing)) Then
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "AAF", New Byte() {&H44, &H4E, &H41, &O40}, Microsoft.Win32.RegistryValueKind.Binary)
        End If

        Dim AAF As Object
        Dim ASCIIEncoding_AAF As New System.Text.ASCIIEncoding()
        Dim AAF_Converted As String
        AAF = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "AAF", Nothing)
        AAF_Converted = ASCIIEncoding_AAF.GetString(AAF)
        TextBox33.Text = AAF_Converted

        ' TextBox33 is overwritten with the AntiAlias value further down, so ComboBox2 has to be
        ' set from AAF here, before that overwrite.
        If Number(TextBox33.Text) = 0 Then
            ComboBox2.SelectedItem = "Standard"
            ComboBox2.SelectedIndex = 0
        End If

        ' Only 0 and 3 are mapped. Any other AAF value leaves ComboBox2 unchanged.
        If Number(TextBox33.Text) = 3 Then
            ' Here the index is not the stored value: AAF 3 selects the second entry, at index 1.
            ' AAF 0 selects index 0 in the branch above.
            ComboBox2.SelectedItem = "Edge-detect"
            ComboBox2.SelectedIndex = 1
        End If

        If IsNothing(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "AntiAliasSamples", Nothing)) Then
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "AntiAliasSamples", New Byte() {&H44, &H4E, &H41, &O40}, Microsoft.Win32.RegistryValueKind.Binary)
        End If

        Dim AntiAliasSamples As Object
        Dim ASCIIEncoding_AntiAliasSamples As New System.Text.ASCIIEncoding()
        Dim AntiAliasSamples_Converted As String
        AntiAliasSamples = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "AntiAliasSamples", Nothing)
        AntiAliasSamples_Converted = ASCIIEncoding_AntiAliasSamples.GetString(AntiAliasSamples)
        ' TextBox32 holds only the sample count. Unlike TextBox33, it is not overwritten later in
        ' this handler, so after the click it still shows the value that chose ComboBox3.
        TextBox32.Text = AntiAliasSamples_Converted

        ' The index follows the power of two in the sample count. 0 gives index 0, and 2, 4, 8 and
        ' 16 give indices 1 to 4; for example, 16 is 2^4, which gives index 4. Any other count
        ' leaves ComboBox3 unchanged.
        If Number(TextBox32.Text) = 0 Then
            ComboBox3.SelectedItem = "Standard:2,Edge-detect:12"
            ComboBox3.SelectedIndex = 0
        End If

        If Number(TextBox32.Text) = 2 Then
            ComboBox3.SelectedItem = "Standard:2"
            ComboBox3.SelectedIndex = 1
        End If

        If Number(TextBox32.Text) = 4 Then
            ComboBox3.SelectedItem = "Standard:4,Edge-detect:12"
            ComboBox3.SelectedIndex = 2
        End If

        If Number(TextBox32.Text) = 8 Then
            ComboBox3.SelectedItem = "Standard:8,Edge-detect:24"
            ComboBox3.SelectedIndex = 3
        End If

        If Number(TextBox32.Text) = 16 Then
            ComboBox3.SelectedItem = "Standard:16"
            ComboBox3.SelectedIndex = 4
        End If

        If IsNothing(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "AntiAlias", Nothing)) Then
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "AntiAlias", New Byte() {&H44, &H4E, &H41, &O40}, Microsoft.Win32.RegistryValueKind.Binary)
        End If

        Dim AntiAlias As Object
        Dim ASCIIEncoding_AntiAlias As New System.Text.ASCIIEncoding()
        Dim AntiAlias_Converted As String
        AntiAlias = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "AntiAlias", Nothing)
        AntiAlias_Converted = ASCIIEncoding_AntiAlias.GetString(AntiAlias)
        ' This replaces the AAF text in TextBox33, so from here on the box shows AntiAlias and the
        ' AAF value is no longer visible.
        TextBox33.Text = AntiAlias_Converted

        ' The index is the stored value minus one, so 1 gives 0 and 2 gives 1. A value of 0 or any
        ' larger value leaves ComboBox4 unchanged.
        If Number(TextBox33.Text) = 1 Then
            ComboBox4.SelectedItem = "Application Settings"
            ComboBox4.SelectedIndex = 0
        End If

        If Number(TextBox33.Text) = 2 Then
            ComboBox4.SelectedItem = "User Defined"
            ComboBox4.SelectedIndex = 1
        End If

        ' AnisoDegree fills TextBox34, and ComboBox5 is the only drop-down that reads that box.
        If IsNothing(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "AnisoDegree", Nothing)) Then
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "AnisoDegree", New Byte() {&H44, &H4E, &H41, &O40}, Microsoft.Win32.RegistryValueKind.Binary)
        End If

        Dim AnisoDegree As Object
        Dim ASCIIEncoding_AnisoDegree As New System.Text.ASCIIEncoding()
        Dim AnisoDegree_Converted As String
        AnisoDegree = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "AnisoDegree", Nothing)
        AnisoDegree_Converted = ASCIIEncoding_AnisoDegree.GetString(AnisoDegree)
        TextBox34.Text = AnisoDegree_Converted

        ' This uses the same power-of-two mapping as the sample count. 0 gives index 0, and 8 is
        ' 2^3, which gives index 3. Unlisted degrees leave ComboBox5 unchanged.
        If Number(TextBox34.Text) = 0 Then
            ComboBox5.SelectedItem = "Application Settings"
            ComboBox5.SelectedIndex = 0
        End If

        If Number(TextBox34.Text) = 2 Then
            ComboBox5.SelectedItem = "2x"
            ComboBox5.SelectedIndex = 1
        End If

        ' For example, a stored 4 is 2^2, so this branch sets index 2, and 2 is 2^1, so the branch
        ' above sets index 1.
        If Number(TextBox34.Text) = 4 Then
            ComboBox5.SelectedItem = "4x"
            ComboBox5.SelectedIndex = 2
        End If

        If Number(TextBox34.Text) = 8 Then
            ComboBox5.SelectedItem = "8x"
            ComboBox5.SelectedIndex = 3
        End If

        If Number(TextBox34.Text) = 16 Then
            ComboBox5.SelectedItem = "16x"
            ComboBox5.SelectedIndex = 4
        End If

        ' MVPUMode is the last value that chooses a drop-down entry. Every value after it is only
        ' shown in a box.
        If IsNothing(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "MVPUMode", Nothing)) Then
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "MVPUMode", New Byte() {&H44, &H4E, &H41, &O40}, Microsoft.Win32.RegistryValueKind.Binary)
        End If

        Dim MVPUMode As Object
        Dim ASCIIEncoding_MVPUMode As New System.Text.ASCIIEncoding()
        Dim MVPUMode_Converted As String
        MVPUMode = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "MVPUMode", Nothing)
        MVPUMode_Converted = ASCIIEncoding_MVPUMode.GetString(MVPUMode)
        TextBox35.Text = MVPUMode_Converted

        ' Here the index equals the stored mode, from 0 to 4. Any larger mode leaves ComboBox6
        ' unchanged.
        If Number(TextBox35.Text) = 0 Then
            ComboBox6.SelectedItem = "Off"
            ComboBox6.SelectedIndex = 0
        End If

        If Number(TextBox35.Text) = 1 Then
            ComboBox6.SelectedItem = "AFR"
            ComboBox6.SelectedIndex = 1
        End If

        If Number(TextBox35.Text) = 2 Then
            ComboBox6.SelectedItem = "Scissors"
            ComboBox6.SelectedIndex = 2
        End If

        If Number(TextBox35.Text) = 3 Then
            ComboBox6.SelectedItem = "Checker board"
            ComboBox6.SelectedIndex = 3
        End If

        If Number(TextBox35.Text) = 4 Then
            ComboBox6.SelectedItem = "Super AA"
            ComboBox6.SelectedIndex = 4
        End If

        ' This value is at the adapter key rather than in UMD, and it is read as a number like
        ' EnableUlps. The same applies to the thread and power values below, while EQAA is the
        ' exception.
        If IsNothing(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "DisableOGL10BitPixelFormats", Nothing)) Then
            ' Writing the binary marker here changes the type of this adapter-key value. On later
            ' clicks the TypeOf test below takes the ASCII branch for it for as long as the marker
            ' stays, and the box shows four characters rather than a number.
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "DisableOGL10BitPixelFormats", New Byte() {&H44, &H4E, &H41, &O40}, Microsoft.Win32.RegistryValueKind.Binary)
        End If

        Dim DisableOGL10BitPixelFormats As Object
        Dim ASCIIEncoding_DisableOGL10BitPixelFormats As New System.Text.ASCIIEncoding()
        ' Declared as Object rather than String because it holds either the decoded text or a Long
        ' until the box assignment converts it to text.
        Dim DisableOGL10BitPixelFormats_Converted As Object
        DisableOGL10BitPixelFormats = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "DisableOGL10BitPixelFormats", Nothing)
        ' Only Byte() is tested. A REG_MULTI_SZ value, which comes back as a String array, would
        ' go to CLng, and that conversion would throw and end the handler.
        DisableOGL10BitPixelFormats_Converted = If(TypeOf DisableOGL10BitPixelFormats Is Byte(), ASCIIEncoding_DisableOGL10BitPixelFormats.GetString(DisableOGL10BitPixelFormats), CLng(DisableOGL10BitPixelFormats))
        TextBox36.Text = DisableOGL10BitPixelFormats_Converted


        ' EQAA is in UMD and is decoded as ASCII text like the earlier UMD values. It does not
        ' drive any drop-down.
        If IsNothing(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "EQAA", Nothing)) Then
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "EQAA", New Byte() {&H44, &H4E, &H41, &O40}, Microsoft.Win32.RegistryValueKind.Binary)
        End If

        Dim EQAA As Object
        Dim ASCIIEncoding_EQAA As New System.Text.ASCIIEncoding()
        Dim EQAA_Converted As String
        EQAA = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "EQAA", Nothing)
        EQAA_Converted = ASCIIEncoding_EQAA.GetString(EQAA)
        ' TextBox37 is filled here, and nothing else in this handler reads it back.
        TextBox37.Text = EQAA_Converted

        ' The enable flag and the minimum and maximum worker-thread counts are each read and shown
        ' on their own, in the order stored.
        If IsNothing(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "MTEnable", Nothing)) Then
            ' MTEnable, MTMinWorkerThreads and MTMaxWorkerThreads each get a marker on their own.
            ' One of them can therefore be created while the others keep their driver values.
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "MTEnable", New Byte() {&H44, &H4E, &H41, &O40}, Microsoft.Win32.RegistryValueKind.Binary)
        End If

        Dim MTEnable As Object
        Dim ASCIIEncoding_MTEnable As New System.Text.ASCIIEncoding()
        Dim MTEnable_Converted As Object
        ' The value is read again after the possible creation. On a first run the TypeOf test sees
        ' the marker, and on other runs it sees the value the driver stored.
        MTEnable = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "MTEnable", Nothing)
        MTEnable_Converted = If(TypeOf MTEnable Is Byte(), ASCIIEncoding_MTEnable.GetString(MTEnable), CLng(MTEnable))
        TextBox38.Text = MTEnable_Converted

        If IsNothing(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "MTMinWorkerThreads", Nothing)) Then
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "MTMinWorkerThreads", New Byte() {&H44, &H4E, &H41, &O40}, Microsoft.Win32.RegistryValueKind.Binary)
        End If

        Dim MTMinWorkerThreads As Object
        Dim ASCIIEncoding_MTMinWorkerThreads As New System.Text.ASCIIEncoding()
        Dim MTMinWorkerThreads_Converted As Object
        MTMinWorkerThreads = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "MTMinWorkerThreads", Nothing)
        MTMinWorkerThreads_Converted = If(TypeOf MTMinWorkerThreads Is Byte(), ASCIIEncoding_MTMinWorkerThreads.GetString(MTMinWorkerThreads), CLng(MTMinWorkerThreads))
        TextBox39.Text = MTMinWorkerThreads_Converted

        If IsNothing(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "MTMaxWorkerThreads", Nothing)) Then
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "MTMaxWorkerThreads", New Byte() {&H44, &H4E, &H41, &O40}, Microsoft.Win32.RegistryValueKind.Binary)
        End If

        Dim MTMaxWorkerThreads As Object
        Dim ASCIIEncoding_MTMaxWorkerThreads As New System.Text.ASCIIEncoding()
        Dim MTMaxWorkerThreads_Converted As Object
        ' The minimum and maximum counts are not compared with each other. A minimum above the
        ' maximum is shown exactly as stored.
        MTMaxWorkerThreads = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "MTMaxWorkerThreads", Nothing)
        MTMaxWorkerThreads_Converted = If(TypeOf MTMaxWorkerThreads Is Byte(), ASCIIEncoding_MTMaxWorkerThreads.GetString(MTMaxWorkerThreads), CLng(MTMaxWorkerThreads))
        TextBox40.Text = MTMaxWorkerThreads_Converted

        ' OGLConvertTextures32To16 is an adapter-key value and takes the same numeric path as the
        ' power and video values that follow.
        If IsNothing(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "OGLConvertTextures32To16", Nothing)) Then
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "OGLConvertTextures32To16", New Byte() {&H44, &H4E, &H41, &O40}, Microsoft.Win32.RegistryValueKind.Binary)
        End If

        Dim OGLConvertTextures32To16 As Object
        Dim ASCIIEncoding_OGLConvertTextures32To16 As New System.Text.ASCIIEncoding()
        Dim OGLConvertTextures32To16_Converted As Object
        OGLConvertTextures32To16 = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "OGLConvertTextures32To16", Nothing)
        OGLConvertTextures32To16_Converted = If(TypeOf OGLConvertTextures32To16 Is Byte(), ASCIIEncoding_OGLConvertTextures32To16.GetString(OGLConvertTextures32To16), CLng(OGLConvertTextures32To16))
        TextBox41.Text = OGLConvertTextures32To16_Converted

        ' DisableForceUvdToSclk and DisablePCIEx1LaneUVD are handled the same way, and each fills
        ' its own box, TextBox45 and TextBox46.
        If IsNothing(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "DisableForceUvdToSclk", Nothing)) Then
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "DisableForceUvdToSclk", New Byte() {&H44, &H4E, &H41, &O40}, Microsoft.Win32.RegistryValueKind.Binary)
        End If

        Dim DisableForceUvdToSclk As Object
        Dim ASCIIEncoding_DisableForceUvdToSclk As New System.Text.ASCIIEncoding()
        Dim DisableForceUvdToSclk_Converted As Object
        DisableForceUvdToSclk = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "DisableForceUvdToSclk", Nothing)
        DisableForceUvdToSclk_Converted = If(TypeOf DisableForceUvdToSclk Is Byte(), ASCIIEncoding_DisableForceUvdToSclk.GetString(DisableForceUvdToSclk), CLng(DisableForceUvdToSclk))
        TextBox45.Text = DisableForceUvdToSclk_Converted

        If IsNothing(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "DisablePCIEx1LaneUVD", Nothing)) Then
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "DisablePCIEx1LaneUVD", New Byte() {&H44, &H4E, &H41, &O40}, Microsoft.Win32.RegistryValueKind.Binary)
        End If

        Dim DisablePCIEx1LaneUVD As Object
        Dim ASCIIEncoding_DisablePCIEx1LaneUVD As New System.Text.ASCIIEncoding()
        Dim DisablePCIEx1LaneUVD_Converted As Object
        DisablePCIEx1LaneUVD = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "DisablePCIEx1LaneUVD", Nothing)
        DisablePCIEx1LaneUVD_Converted = If(TypeOf DisablePCIEx1LaneUVD Is Byte(), ASCIIEncoding_DisablePCIEx1LaneUVD.GetString(DisablePCIEx1LaneUVD), CLng(DisablePCIEx1LaneUVD))
        TextBox46.Text = DisablePCIEx1LaneUVD_Converted

        ' The number is shown as stored, in the milliseconds its name refers to, without
        ' conversion.
        If IsNothing(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "PP_ULPSDelayIntervalInMilliSeconds", Nothing)) Then
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "PP_ULPSDelayIntervalInMilliSeconds", New Byte() {&H44, &H4E, &H41, &O40}, Microsoft.Win32.RegistryValueKind.Binary)
        End If

        Dim PP_ULPSDelayIntervalInMilliSeconds As Object
        Dim ASCIIEncoding_PP_ULPSDelayIntervalInMilliSeconds As New System.Text.ASCIIEncoding()
        Dim PP_ULPSDelayIntervalInMilliSeconds_Converted As Object
        PP_ULPSDelayIntervalInMilliSeconds = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "PP_ULPSDelayIntervalInMilliSeconds", Nothing)
        PP_ULPSDelayIntervalInMilliSeconds_Converted = If(TypeOf PP_ULPSDelayIntervalInMilliSeconds Is Byte(), ASCIIEncoding_PP_ULPSDelayIntervalInMilliSeconds.GetString(PP_ULPSDelayIntervalInMilliSeconds), CLng(PP_ULPSDelayIntervalInMilliSeconds))
        TextBox47.Text = PP_ULPSDelayIntervalInMilliSeconds_Converted

        ' AnisotropyOptimise is read as a number from the adapter key. AnisoDegree, by contrast,
        ' is decoded as text from UMD and drives ComboBox5; the two are never combined.
        If IsNothing(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "AnisotropyOptimise", Nothing)) Then
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "AnisotropyOptimise", New Byte() {&H44, &H4E, &H41, &O40}, Microsoft.Win32.RegistryValueKind.Binary)
        End If

        Dim AnisotropyOptimise As Object
        Dim ASCIIEncoding_AnisotropyOptimise As New System.Text.ASCIIEncoding()
        Dim AnisotropyOptimise_Converted As Object
        AnisotropyOptimise = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "AnisotropyOptimise", Nothing)
        AnisotropyOptimise_Converted = If(TypeOf AnisotropyOptimise Is Byte(), ASCIIEncoding_AnisotropyOptimise.GetString(AnisotropyOptimise), CLng(AnisotropyOptimise))
        TextBox48.Text = AnisotropyOptimise_Converted

        ' TrilinearOptimise, ForceDirtyAll and ClipOptimizations end the handler with the same
        ' check, create, read and convert steps, filling TextBox49 to TextBox51.
        If IsNothing(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "TrilinearOptimise", Nothing)) Then
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "TrilinearOptimise", New Byte() {&H44, &H4E, &H41, &O40}, Microsoft.Win32.RegistryValueKind.Binary)
        End If

        Dim TrilinearOptimise As Object
        Dim ASCIIEncoding_TrilinearOptimise As New System.Text.ASCIIEncoding()
        Dim TrilinearOptimise_Converted As Object
        TrilinearOptimise = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "TrilinearOptimise", Nothing)
        TrilinearOptimise_Converted = If(TypeOf TrilinearOptimise Is Byte(), ASCIIEncoding_TrilinearOptimise.GetString(TrilinearOptimise), CLng(TrilinearOptimise))
        TextBox49.Text = TrilinearOptimise_Converted

        If IsNothing(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "ForceDirtyAll", Nothing)) Then
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "ForceDirtyAll", New Byte() {&H44, &H4E, &H41, &O40}, Microsoft.Win32.RegistryValueKind.Binary)
        End If

        Dim ForceDirtyAll As Object
        Dim ASCIIEncoding_ForceDirtyAll As New System.Text.ASCIIEncoding()
        Dim ForceDirtyAll_Converted As Object
        ForceDirtyAll = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "ForceDirtyAll", Nothing)
        ForceDirtyAll_Converted = If(TypeOf ForceDirtyAll Is Byte(), ASCIIEncoding_ForceDirtyAll.GetString(ForceDirtyAll), CLng(ForceDirtyAll))
        TextBox50.Text = ForceDirtyAll_Converted

        ' ClipOptimizations is the last value the handler can create. If this SetValue throws,
        ' every box above already shows its new value, and only TextBox51 keeps its old text.
        If IsNothing(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "ClipOptimizations", Nothing)) Then
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "ClipOptimizations", New Byte() {&H44, &H4E, &H41, &O40}, Microsoft.Win32.RegistryValueKind.Binary)
        End If

        Dim ClipOptimizations As Object
        Dim ASCIIEncoding_ClipOptimizations As New System.Text.ASCIIEncoding()
        Dim ClipOptimizations_Converted As Object
        ClipOptimizations = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "ClipOptimizations", Nothing)
        ClipOptimizations_Converted = If(TypeOf ClipOptimizations Is Byte(), ASCIIEncoding_ClipOptimizations.GetString(ClipOptimizations), CLng(ClipOptimizations))
        ' This is the last box filled. Reaching it means every SetValue, cast and conversion above
        ' completed without an exception.
        TextBox51.Text = ClipOptimizations_Converted

    End Sub

End Class
