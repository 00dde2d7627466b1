' Fills the form, on load, with adapter details and driver tuning values read from one device
' class instance key (0000) under ControlSet001 and its Settings and UMD subkeys. Identity strings
' are shown as read, the HardwareInformation binary values are decoded as UTF-16, and the memory
' size is turned into megabytes. Each tuning value is first checked and, when absent, created as a
' REG_BINARY holding the same four-byte placeholder. It is then read back and shown as ASCII text
' or, for many values in the 0000 key, as a number. Several text boxes are then mapped to combo
' box selections, so each box must be filled before its selection is made.
Imports Microsoft.Win32
Imports System.Text
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Does all its work in one straight pass when the form first loads, which happens once per
    ''' form instance. An exception from any registry read, write or conversion ends the handler at
    ''' that point, and every later box stays as it was. The create-if-missing writes need write
    ''' access to HKEY_LOCAL_MACHINE; without it Registry.SetValue throws.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '(Category)VGA driver version
        Me.TextBox1.Text = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "Catalyst_Version", "") 'Location where version of Catalyst installed.
        ' This is the only read from the Settings subkey; every other value comes from the 0000
        ' key itself or its UMD subkey.
        Me.TextBox2.Text = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\Settings", "Device Description", "") 'Graphics card adapter name.
        Me.TextBox3.Text = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "DriverVersion", "") 'Driver revision number.
        Me.TextBox4.Text = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "ReleaseVersion", "") 'Track release version name.
        Me.TextBox5.Text = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "InfSection", "") 'VGA driver model name;Card model name.
        ' The six identity values are only read, never created, so a machine without them simply
        ' shows empty boxes here.
        Me.TextBox6.Text = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "ProviderName", "") 'Driver provider name.

        '(Category)Video BIOS Information
        Dim serializedvbbiosb As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "HardwareInformation.BiosString", Nothing) 'Video BIOS revision number.
        ' Decodes the binary value as UTF-16 little-endian, two bytes per character, so 12 bytes
        ' give 6 characters. Terminating zero characters in the data stay in the text. A missing
        ' value or key leaves the box empty.
        Dim utf16B As String = System.Text.Encoding.Unicode.GetString(If(serializedvbbiosb, New Byte() {}))
        Me.TextBox20.Text = utf16B

        '(Category)GPU Chip type
        Dim serializedgpuc As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "HardwareInformation.ChipType", Nothing) 'Chip type
        ' Same UTF-16 decoding as the BIOS string. The If supplies an empty array when the read
        ' returns Nothing, so GetString gets bytes and the box is left empty rather than failing.
        Dim utf16Chip As String = System.Text.Encoding.Unicode.GetString(If(serializedgpuc, New Byte() {}))
        Me.TextBox21.Text = utf16Chip

        '(Category)DAC type
        Dim serializedDtype As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "HardwareInformation.DacType", Nothing)
        ' DacType follows the same path. The three HardwareInformation reads differ only in the
        ' value name and the target box.
        Dim utf16Dtype As String = System.Text.Encoding.Unicode.GetString(If(serializedDtype, New Byte() {}))
        Me.TextBox22.Text = utf16Dtype

        '(Category)The amount of dedicated video RAM
        Dim serializedMemorySize As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "HardwareInformation.MemorySize", Nothing)
        ' Decimal holds the byte count exactly, including the values above 2147483647 that the
        ' unsigned correction below produces.
        Dim MemorySize As Decimal
        ' Relies on implicit conversion from the registry Object. The code treats the stored
        ' number as a size in bytes. A REG_DWORD comes back as a signed Integer, so 2 GB and more
        ' is taken back as unsigned.
        MemorySize = serializedMemorySize
        ' The TypeOf test limits the correction to Integer results, so a REG_QWORD that arrives as
        ' Long is left unchanged. Example: a stored 0x80000000 reads as -2147483648, and adding
        ' 4294967296 gives 2147483648 bytes, shown as 2048 MB. A missing value converts to 0 and
        ' shows as 0 MB.
        If TypeOf serializedMemorySize Is Integer AndAlso MemorySize < 0 Then MemorySize += 4294967296D
        ' 1024 ^ 2 is the Double 1048576, which becomes the divisor. The format rounds to two
        ' places, and the parse back to Double drops trailing zeros. For example, 268435456 bytes
        ' gives "256.00" and then "256 MB", and 3670016 bytes gives "3.50" and then "3.5 MB".
        ' Formatting and parsing both use the current culture, so the round trip matches.
        Me.TextBox23.Text = Double.Parse(Decimal.Divide(MemorySize, 1024 ^ 2).ToString("##0.00")) & " " & "MB"

        '(Category)UMD
        '(1)Catalyst(AI)
        'If code not exist then program create it.
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "CatalystAI", Nothing) Is Nothing Then
            ' Writes the placeholder only when the read above returned Nothing, so an existing
            ' value of any kind is never overwritten. GetValue returns Nothing both for a missing
            ' name and a missing UMD key. In the second case SetValue creates the key as well. The
            ' write comes before the read below so that the read finds a value.
            Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "CatalystAI", New Byte(3) {68, 78, 65, 32}, RegistryValueKind.Binary)
        End If
        ' Reads again rather than reusing the check's result, so a placeholder written a moment
        ' ago is what gets decoded.
        Dim serializedCatalystAI As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "CatalystAI", Nothing)
        Dim ENCatalystAI As New System.Text.ASCIIEncoding
        ' ASCII decoding turns each byte into one character, so four placeholder bytes become four
        ' characters, and any byte above 127 shows as a question mark. The call is late-bound
        ' because the value is typed Object, and the Byte() overload is picked at run time from
        ' the actual value.
        Dim CatalystAI As String = ENCatalystAI.GetString(serializedCatalystAI)
        Me.TextBox13.Text = CatalystAI

        '(2)TFQ
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "TFQ", Nothing) Is Nothing Then
            ' Same create-if-missing then read pattern as CatalystAI. Each UMD block stands alone,
            ' so reordering blocks changes only the order of registry writes, not what each box
            ' shows.
            Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "TFQ", New Byte(3) {68, 78, 65, 32}, RegistryValueKind.Binary)
        End If
        Dim serializedTFQ As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "TFQ", Nothing)
        Dim ENTFQ As New System.Text.ASCIIEncoding
        Dim TFQ As String = ENTFQ.GetString(serializedTFQ)
        Me.TextBox27.Text = TFQ

        '(3)SurfaceFormatReplacements
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "SurfaceFormatReplacements", Nothing) Is Nothing Then
            ' The value name must be spelled the same in the check, the write and the read. A
            ' mismatch in any one would create one value while reading another.
            Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "SurfaceFormatReplacements", New Byte(3) {68, 78, 65, 32}, RegistryValueKind.Binary)
        End If
        Dim serializedSfr As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "SurfaceFormatReplacements", Nothing)
        Dim ENSfr As New System.Text.ASCIIEncoding
        Dim Sfr As String = ENSfr.GetString(serializedSfr)
        Me.TextBox28.Text = Sfr

        '(4)EnableTripleBuffering
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "EnableTripleBuffering", Nothing) Is Nothing Then
            Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "EnableTripleBuffering", New Byte(3) {68, 78, 65, 32}, RegistryValueKind.Binary)
        End If
        ' The read result feeds straight into GetString. The write above is what guarantees there
        ' is something to decode when the value was missing.
        Dim serializedEtb As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "EnableTripleBuffering", Nothing)
        Dim ENEtb As New System.Text.ASCIIEncoding
        Dim Etb As String = ENEtb.GetString(serializedEtb)
        ' Box numbers do not follow the order of the blocks. Each block names its own target box,
        ' so the value-to-box mapping has to be checked block by block.
        Me.TextBox8.Text = Etb

        '(5)ExportCompressedTex(Disables cTex generation and relies upon decoding binary DDS texture.)
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "ExportCompressedTex", Nothing) Is Nothing Then
            Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "ExportCompressedTex", New Byte(3) {68, 78, 65, 32}, RegistryValueKind.Binary)
        End If
        ' The value is shown exactly as decoded. Nothing here interprets its meaning, so the text
        ' in TextBox9 is whatever bytes are stored.
        Dim serializedEct As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "ExportCompressedTex", Nothing)
        Dim ENEct As New System.Text.ASCIIEncoding
        Dim Ect As String = ENEct.GetString(serializedEct)
        Me.TextBox9.Text = Ect

        '(6)ForceZBufferDepth
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "ForceZBufferDepth", Nothing) Is Nothing Then
            ' ForceZBufferDepth and ForceZBufferDepth_SET are two separate values. Each is created
            ' and shown on its own, with no link between them in this code.
            Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "ForceZBufferDepth", New Byte(3) {68, 78, 65, 32}, RegistryValueKind.Binary)
        End If
        Dim serializedFZB As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "ForceZBufferDepth", Nothing)
        Dim ENfzb As New System.Text.ASCIIEncoding
        Dim FZBf As String = ENfzb.GetString(serializedFZB)
        Me.TextBox14.Text = FZBf

        '(7)ForceZBufferDepth_SET
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "ForceZBufferDepth_SET", Nothing) Is Nothing Then
            Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "ForceZBufferDepth_SET", New Byte(3) {68, 78, 65, 32}, RegistryValueKind.Binary)
        End If
        Dim serializedFzbSet As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "ForceZBufferDepth_SET", Nothing)
        Dim ENFzbSet As New System.Text.ASCIIEncoding
        Dim FzbSet As String = ENFzbSet.GetString(serializedFzbSet)
        Me.TextBox15.Text = FzbSet

        '(8)GI
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "GI", Nothing) Is Nothing Then
            Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "GI", New Byte(3) {68, 78, 65, 32}, RegistryValueKind.Binary)
        End If
        ' GI lives in UMD like the blocks before it. It goes through the same placeholder and
        ' ASCII path, and its text lands in TextBox11.
        Dim serializedGi As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "GI", Nothing)
        Dim ENGi As New System.Text.ASCIIEncoding
        Dim DGi As String = ENGi.GetString(serializedGi)
        Me.TextBox11.Text = DGi

        '(9)HighQualityAF
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "HighQualityAF", Nothing) Is Nothing Then
            Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "HighQualityAF", New Byte(3) {68, 78, 65, 32}, RegistryValueKind.Binary)
        End If
        Dim serializedHqAf As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "HighQualityAF", Nothing)
        Dim ENHqAf As New System.Text.ASCIIEncoding
        ' A missing HighQualityAF is replaced by the placeholder before this decode, so a fresh
        ' system shows the placeholder text rather than an empty box.
        Dim HqAf As String = ENHqAf.GetString(serializedHqAf)
        Me.TextBox12.Text = HqAf

        '(10)TextureLod
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "TextureLod", Nothing) Is Nothing Then
            Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "TextureLod", New Byte(3) {68, 78, 65, 32}, RegistryValueKind.Binary)
        End If
        Dim serializedTl As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "TextureLod", Nothing)
        Dim ENtl As New System.Text.ASCIIEncoding
        Dim Tl As String = ENtl.GetString(serializedTl)
        Me.TextBox7.Text = Tl

        '(11)TextureOpt
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "TextureOpt", Nothing) Is Nothing Then
            Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "TextureOpt", New Byte(3) {68, 78, 65, 32}, RegistryValueKind.Binary)
        End If
        Dim serializedTF As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "TextureOpt", Nothing)
        ' A new ASCIIEncoding is made for each value. GetString keeps no state between calls, so a
        ' single shared instance would give the same text.
        Dim ENtF As New System.Text.ASCIIEncoding
        Dim TfS As String = ENtF.GetString(serializedTF)
        Me.TextBox10.Text = TfS

        '(Category)Power
        '(1)EnableUlps(Disable power saving feature)
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "EnableUlps", Nothing) Is Nothing Then
            ' EnableUlps lives in the 0000 key itself, not in UMD, so its placeholder is written
            ' one level up.
            Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "EnableUlps", New Byte(3) {68, 78, 65, 32}, RegistryValueKind.Binary)
        End If
        Dim serializedEUp As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "EnableUlps", Nothing)
        Dim ENUp As New System.Text.ASCIIEncoding
        ' Read as a number. A REG_DWORD comes back as a signed Integer and widens to Long, so &H1F
        ' shows as 31 and &HFFFFFFFF shows as -1. The placeholder is decoded as text, as in UMD.
        Dim UpE As Object = If(TypeOf serializedEUp Is Byte(), ENUp.GetString(serializedEUp), CLng(serializedEUp))
        ' The Object is turned into text on assignment. A Long such as 1 shows as "1", and decoded
        ' bytes show as their characters. Only Byte() takes the text path, so a string-typed value
        ' would reach CLng and be converted as a number.
        Me.TextBox25.Text = UpE

        '(Category)3D
        '(1)MLF(Allow multi-adapter GPUs to work together, available on CrossFire-X GPUs.)
        '(2)ASD(Limit the maximum number of logical devices that can be supported divided by (MLF + 1)[4 divided by (0+1)])
        '(3)ASE(Limit the maximum number of physical devices supported by the system)
        '(4)ASTT(Limit the maximum number of physical devices supported by the driver software.)
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "MLF", Nothing) Is Nothing Then
            ' MLF is created and shown like the UMD values above. It takes no part in the combo
            ' box choices that follow.
            Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "MLF", New Byte(3) {68, 78, 65, 32}, RegistryValueKind.Binary)
        End If
        Dim serializedMLF As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "MLF", Nothing)
        Dim ENMLF As New System.Text.ASCIIEncoding
        Dim MLF As String = ENMLF.GetString(serializedMLF)
        Me.TextBox26.Text = MLF

        ' ASD, ASE and ASTT are all created before any of them is read, so the three reads below
        ' always find a value.
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "ASD", Nothing) Is Nothing Then
            Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "ASD", New Byte(3) {68, 78, 65, 32}, RegistryValueKind.Binary)
        End If
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "ASE", Nothing) Is Nothing Then
            Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "ASE", New Byte(3) {68, 78, 65, 32}, RegistryValueKind.Binary)
        End If
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "ASTT", Nothing) Is Nothing Then
            Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "ASTT", New Byte(3) {68, 78, 65, 32}, RegistryValueKind.Binary)
        End If

        ' Items are added before any selection is made, because setting SelectedIndex on an empty
        ' list throws. The order of the three labels fixes the indexes the tests below rely on.
        Me.ComboBox1.Items.AddRange(New String() {"Multi-sample AA", "Adaptive Multi-sample AA", "Super-sample AA"})
        Dim serializedASD As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "ASD", Nothing)
        Dim ENASD As New System.Text.ASCIIEncoding
        ' ASD is only displayed; it does not take part in choosing the ComboBox1 item.
        Dim ASD As String = ENASD.GetString(serializedASD)
        Me.TextBox24.Text = ASD
        Dim serializedASE As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "ASE", Nothing)
        Dim ENASE As New System.Text.ASCIIEncoding
        Dim ASE As String = ENASE.GetString(serializedASE)
        Me.TextBox29.Text = ASE
        Dim serializedASTT As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "ASTT", Nothing)
        Dim ENASTT As New System.Text.ASCIIEncoding
        Dim ASTT As String = ENASTT.GetString(serializedASTT)
        Me.TextBox30.Text = ASTT
        ' The choice comes from the ASE and ASTT pair: 0/0 selects index 0, 0/1 index 1, and 1/1
        ' index 2. Any other pair, such as 1/0, leaves no item selected. Each text is converted to
        ' a number before comparing, so "0" and "00" both match 0; text that is no number, such as
        ' the placeholder, matches nothing.
        If Number(TextBox29.Text) = 0 And Number(TextBox30.Text) = 0 Then
            ' SelectedItem and SelectedIndex name the same entry. The index assignment comes last
            ' and decides the final selection.
            Me.ComboBox1.SelectedItem = "Multi-sample AA"
            Me.ComboBox1.SelectedIndex = 0
        End If
        ' For any one ASE and ASTT pair, at most one of the three tests can hold. A later block
        ' never overrides an earlier match.
        If Number(TextBox29.Text) = 0 And Number(TextBox30.Text) = 1 Then

            Me.ComboBox1.SelectedItem = "Adaptive Multi-sample AA"
            Me.ComboBox1.SelectedIndex = 1
        End If
        If Number(TextBox29.Text) = 1 And Number(TextBox30.Text) = 1 Then

            Me.ComboBox1.SelectedItem = "Super-sample AA"
            Me.ComboBox1.SelectedIndex = 2
        End If


        '(Category)AAF(The antialiasing algorithm to use)
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "AAF", Nothing) Is Nothing Then
            ' AAF is created like the other UMD values before ComboBox2 is filled, so its read
            ' never returns Nothing.
            Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "AAF", New Byte(3) {68, 78, 65, 32}, RegistryValueKind.Binary)
        End If
        Me.ComboBox2.Items.AddRange(New String() {"Standard", "Edge-detect"})
        Dim serializedAaf As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "AAF", Nothing)
        Dim ENaf As New System.Text.ASCIIEncoding
        Dim AaF As String = ENaf.GetString(serializedAaf)
        ' TextBox33 receives AntiAlias further down. The ComboBox2 choice must be made from AAF
        ' here, before that later assignment replaces the text.
        Me.TextBox33.Text = AaF
        ' AAF 0 selects Standard, and 3 (the hex literal &H3 below) selects Edge-detect. Values 1,
        ' 2, any other number and the placeholder leave ComboBox2 with nothing selected.
        If Number(TextBox33.Text) = 0 Then
            Me.ComboBox2.SelectedItem = "Standard"
            Me.ComboBox2.SelectedIndex = 0
        End If
        If Number(TextBox33.Text) = &H3 Then
            Me.ComboBox2.SelectedItem = "Edge-detect"
            Me.ComboBox2.SelectedIndex = 1
        End If

        '(Category)AntiAliasSamples(Sets the number of AntiAliasSamples to be enabled through AAF when AntiAlias is enabled)
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "AntiAliasSamples", Nothing) Is Nothing Then
            Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "AntiAliasSamples", New Byte(3) {68, 78, 65, 32}, RegistryValueKind.Binary)
        End If
        ' The five labels are indexed 0 to 4 and must stay in this order, because the tests below
        ' select by index as well as by text.
        Me.ComboBox3.Items.AddRange(New String() {"Standard:2,Edge-detect:12", "Standard:2", "Standard:4,Edge-detect:12", _
                                    "Standard:8,Edge-detect:24", "Standard:16"})
        Dim serializedas As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "AntiAliasSamples", Nothing)
        Dim ENas As New System.Text.ASCIIEncoding
        Dim AAS As String = ENas.GetString(serializedas)
        Me.TextBox32.Text = AAS
        ' Stored counts 0, 2, 4, 8 and 16 map to indexes 0 to 4. For example, a stored 8 selects
        ' index 3, "Standard:8,Edge-detect:24". Any other count, such as 6, selects nothing.
        If Number(TextBox32.Text) = 0 Then
            Me.ComboBox3.SelectedItem = "Standard:2,Edge-detect:12"
            Me.ComboBox3.SelectedIndex = 0
        End If
        If Number(TextBox32.Text) = 2 Then
            Me.ComboBox3.SelectedItem = "Standard:2"
            Me.ComboBox3.SelectedIndex = 1
        End If
        If Number(TextBox32.Text) = 4 Then
            Me.ComboBox3.SelectedItem = "Standard:4,Edge-detect:12"
            Me.ComboBox3.SelectedIndex = 2
        End If
        If Number(TextBox32.Text) = 8 Then
            Me.ComboBox3.SelectedItem = "Standard:8,Edge-detect:24"
            Me.ComboBox3.SelectedIndex = 3
        End If
        If Number(TextBox32.Text) = 16 Then
            Me.ComboBox3.SelectedItem = "Standard:16"
            Me.ComboBox3.SelectedIndex = 4
        End If

        '(Category)AntiAlias(Enable/Disable antialiasing)
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "AntiAlias", Nothing) Is Nothing Then
            Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "AntiAlias", New Byte(3) {68, 78, 65, 32}, RegistryValueKind.Binary)
        End If
        ' These two labels sit at indexes 0 and 1, matching the AntiAlias tests below.
        Me.ComboBox4.Items.AddRange(New String() {"Application Settings", "User Defined"})
        Dim serializedAa As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "AntiAlias", Nothing)
        Dim ENaa As New System.Text.ASCIIEncoding
        Dim AA1 As String = ENaa.GetString(serializedAa)
        ' From this line on, TextBox33 shows AntiAlias instead of AAF. The AAF choice was already
        ' taken from it above.
        Me.TextBox33.Text = AA1
        ' AntiAlias 1 selects index 0 and 2 selects index 1. A stored 0, any other number or the
        ' placeholder leaves ComboBox4 with nothing selected.
        If Number(TextBox33.Text) = 1 Then
            Me.ComboBox4.SelectedItem = "Application Settings"
            Me.ComboBox4.SelectedIndex = 0
        End If
        If Number(TextBox33.Text) = 2 Then
            Me.ComboBox4.SelectedItem = "User Defined"
            Me.ComboBox4.SelectedIndex = 1
        End If

        '(Category)AnisoDegree(v)
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "AnisoDegree", Nothing) Is Nothing Then
            Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "AnisoDegree", New Byte(3) {68, 78, 65, 32}, RegistryValueKind.Binary)
        End If
        ' The mapping below is the same as for AntiAliasSamples. A stored 0 selects the first
        ' entry, and 2, 4, 8 and 16 select 2x to 16x at indexes 1 to 4.
        Me.ComboBox5.Items.AddRange(New String() {"Application Settings", "2x", "4x", "8x", "16x"})
        Dim serializedAnisoD As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "AnisoDegree", Nothing)
        Dim ENAniod As New System.Text.ASCIIEncoding
        Dim ANisod As String = ENAniod.GetString(serializedAnisoD)
        Me.TextBox34.Text = ANisod
        If Number(TextBox34.Text) = 0 Then
            Me.ComboBox5.SelectedItem = "Application Settings"
            Me.ComboBox5.SelectedIndex = 0
        End If
        If Number(TextBox34.Text) = 2 Then
            Me.ComboBox5.SelectedItem = "2x"
            Me.ComboBox5.SelectedIndex = 1
        End If
        If Number(TextBox34.Text) = 4 Then
            Me.ComboBox5.SelectedItem = "4x"
            Me.ComboBox5.SelectedIndex = 2
        End If
        If Number(TextBox34.Text) = 8 Then
            Me.ComboBox5.SelectedItem = "8x"
            Me.ComboBox5.SelectedIndex = 3
        End If
        ' A stored 16 selects the last entry, index 4. Values above 16, or between the listed ones
        ' such as 3, select nothing.
        If Number(TextBox34.Text) = 16 Then
            Me.ComboBox5.SelectedItem = "16x"
            Me.ComboBox5.SelectedIndex = 4
        End If

        '(Category)MVPUMode
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "MVPUMode", Nothing) Is Nothing Then
            Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "MVPUMode", New Byte(3) {68, 78, 65, 32}, RegistryValueKind.Binary)
        End If
        ' The labels are listed so that each stored number equals its index.
        Me.ComboBox6.Items.AddRange(New String() {"Off", "AFR", "Scissors", "Checker board", "Super AA"})
        Dim serializedMvp As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "MVPUMode", Nothing)
        Dim ENmvp As New System.Text.ASCIIEncoding
        Dim mvp As String = ENmvp.GetString(serializedMvp)
        Me.TextBox35.Text = mvp
        ' MVPUMode 0 to 4 selects the entry at that same index, so a stored 2 selects "Scissors".
        ' Values of 5 and up, negatives and the placeholder select nothing.
        If Number(TextBox35.Text) = 0 Then
            Me.ComboBox6.SelectedItem = "Off"
            Me.ComboBox6.SelectedIndex = 0
        End If
        If Number(TextBox35.Text) = 1 Then
            Me.ComboBox6.SelectedItem = "AFR"
            Me.ComboBox6.SelectedIndex = 1
        End If
        If Number(TextBox35.Text) = 2 Then
            Me.ComboBox6.SelectedItem = "Scissors"
            Me.ComboBox6.SelectedIndex = 2
        End If
        If Number(TextBox35.Text) = 3 Then
            Me.ComboBox6.SelectedItem = "Checker board"
            Me.ComboBox6.SelectedIndex = 3
        End If
        If Number(TextBox35.Text) = 4 Then
            Me.ComboBox6.SelectedItem = "Super AA"
            Me.ComboBox6.SelectedIndex = 4
        End If

        '(Category)Miscellaneous
        '(Category)DisableOGL10BitPixelFormats 
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "DisableOGL10BitPixelFormats", Nothing) Is Nothing Then
            ' DisableOGL10BitPixelFormats and every value after it except EQAA live in the 0000
            ' key. They are read with the number-or-text path.
            Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "DisableOGL10BitPixelFormats", New Byte(3) {68, 78, 65, 32}, RegistryValueKind.Binary)
        End If
        Dim serializedDisableOGL10BitPixelFormats As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "DisableOGL10BitPixelFormats", Nothing)
        Dim ENDop As New System.Text.ASCIIEncoding
        ' A DWORD 0 shows as "0", while the placeholder, being binary, shows as its four ASCII
        ' characters.
        Dim DOp As Object = If(TypeOf serializedDisableOGL10BitPixelFormats Is Byte(), ENDop.GetString(serializedDisableOGL10BitPixelFormats), CLng(serializedDisableOGL10BitPixelFormats))
        Me.TextBox36.Text = DOp

        '(Category)Equivalent of AAF for compounded modes
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "EQAA", Nothing) Is Nothing Then
            Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "EQAA", New Byte(3) {68, 78, 65, 32}, RegistryValueKind.Binary)
        End If
        ' EQAA is in UMD and is decoded as ASCII only, like the other UMD values. No combo box is
        ' tied to it.
        Dim serializedEQ As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD", "EQAA", Nothing)
        Dim ENeq As New System.Text.ASCIIEncoding
        Dim eq As String = ENeq.GetString(serializedEQ)
        Me.TextBox37.Text = eq

        '(Category)EnableMultiThreading
        '(Category)MTMinWorkerThreads
        '(Category)MTMaxWorkerThreads)
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "MTEnable", Nothing) Is Nothing Then
            Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "MTEnable", New Byte(3) {68, 78, 65, 32}, RegistryValueKind.Binary)
        End If
        Dim serializedMt As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "MTEnable", Nothing)
        Dim ENmt As New System.Text.ASCIIEncoding
        ' MTEnable, MTMinWorkerThreads and MTMaxWorkerThreads are each shown as stored. This code
        ' applies no relation between them.
        Dim mt As Object = If(TypeOf serializedMt Is Byte(), ENmt.GetString(serializedMt), CLng(serializedMt))
        Me.TextBox38.Text = mt

        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "MTMinWorkerThreads", Nothing) Is Nothing Then
            Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "MTMinWorkerThreads", New Byte(3) {68, 78, 65, 32}, RegistryValueKind.Binary)
        End If
        Dim serializedMinThreads As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "MTMinWorkerThreads", Nothing)
        Dim ENMinThreads As New System.Text.ASCIIEncoding
        ' A REG_DWORD of 4 comes back as Integer 4, widens to Long 4 and shows as "4".
        Dim MinThreads As Object = If(TypeOf serializedMinThreads Is Byte(), ENMinThreads.GetString(serializedMinThreads), CLng(serializedMinThreads))
        Me.TextBox39.Text = MinThreads

        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "MTMaxWorkerThreads", Nothing) Is Nothing Then
            Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "MTMaxWorkerThreads", New Byte(3) {68, 78, 65, 32}, RegistryValueKind.Binary)
        End If
        Dim serializedMaxThreads As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "MTMaxWorkerThreads", Nothing)
        Dim ENMaxThreads As New System.Text.ASCIIEncoding
        ' Same read as the minimum. Because the write above runs only when the value is absent, a
        ' stored number is displayed rather than replaced.
        Dim MaxThreads As Object = If(TypeOf serializedMaxThreads Is Byte(), ENMaxThreads.GetString(serializedMaxThreads), CLng(serializedMaxThreads))
        Me.TextBox40.Text = MaxThreads
        '(Category)OGLConvertTextures32To16
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "OGLConvertTextures32To16", Nothing) Is Nothing Then
            Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "OGLConvertTextures32To16", New Byte(3) {68, 78, 65, 32}, RegistryValueKind.Binary)
        End If
        Dim serializedTex16 As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "OGLConvertTextures32To16", Nothing)
        Dim ENTex16 As New System.Text.ASCIIEncoding
        ' Only Byte() results are decoded as text. Every other result goes through CLng, so a
        ' REG_QWORD keeps its full 64-bit value.
        Dim Tex16 As Object = If(TypeOf serializedTex16 Is Byte(), ENTex16.GetString(serializedTex16), CLng(serializedTex16))
        Me.TextBox41.Text = Tex16

        '(Category)DisableForceUvdToSclk
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "DisableForceUvdToSclk", Nothing) Is Nothing Then
            Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "DisableForceUvdToSclk", New Byte(3) {68, 78, 65, 32}, RegistryValueKind.Binary)
        End If
        Dim serializedUvdSclk As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "DisableForceUvdToSclk", Nothing)
        Dim ENUvdSclk As New System.Text.ASCIIEncoding
        ' DisableForceUvdToSclk and DisablePCIEx1LaneUVD are handled independently. Neither
        ' reading depends on the other.
        Dim UvdSclk As Object = If(TypeOf serializedUvdSclk Is Byte(), ENUvdSclk.GetString(serializedUvdSclk), CLng(serializedUvdSclk))
        Me.TextBox45.Text = UvdSclk
        '(Category)DisablePCIEx1LaneUVD(TextBox46)
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "DisablePCIEx1LaneUVD", Nothing) Is Nothing Then
            Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "DisablePCIEx1LaneUVD", New Byte(3) {68, 78, 65, 32}, RegistryValueKind.Binary)
        End If
        Dim serializedLaneUvd As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "DisablePCIEx1LaneUVD", Nothing)
        Dim ENLaneUvd As New System.Text.ASCIIEncoding
        Dim LaneUvd As Object = If(TypeOf serializedLaneUvd Is Byte(), ENLaneUvd.GetString(serializedLaneUvd), CLng(serializedLaneUvd))
        Me.TextBox46.Text = LaneUvd
        '(Category)PP_ULPSDelayIntervalInMilliSeconds(TextBox47)
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "PP_ULPSDelayIntervalInMilliSeconds", Nothing) Is Nothing Then
            Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "PP_ULPSDelayIntervalInMilliSeconds", New Byte(3) {68, 78, 65, 32}, RegistryValueKind.Binary)
        End If
        Dim serializedPpUlps As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "PP_ULPSDelayIntervalInMilliSeconds", Nothing)
        Dim ENPpUlps As New System.Text.ASCIIEncoding
        ' The stored number is shown raw, with no scaling, so a stored 500 shows as "500".
        Dim PpUlps As Object = If(TypeOf serializedPpUlps Is Byte(), ENPpUlps.GetString(serializedPpUlps), CLng(serializedPpUlps))
        Me.TextBox47.Text = PpUlps
        'Class{4D36E968-E325-11CE-BFC1-08002BE10318}\0000/AnisotropyOptimise(TextBox48)
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "AnisotropyOptimise", Nothing) Is Nothing Then
            Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "AnisotropyOptimise", New Byte(3) {68, 78, 65, 32}, RegistryValueKind.Binary)
        End If
        Dim serializedAopt As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "AnisotropyOptimise", Nothing)
        Dim ENAopt As New System.Text.ASCIIEncoding
        ' AnisotropyOptimise and TrilinearOptimise use the same number-or-text read. A value of
        ' &HFFFFFFFF arrives as Integer -1 and shows as "-1".
        Dim Aopt As Object = If(TypeOf serializedAopt Is Byte(), ENAopt.GetString(serializedAopt), CLng(serializedAopt))
        Me.TextBox48.Text = Aopt
        'Class{4D36E968-E325-11CE-BFC1-08002BE10318}\0000/TrilinearOptimise(TextBox49)
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "TrilinearOptimise", Nothing) Is Nothing Then
            Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "TrilinearOptimise", New Byte(3) {68, 78, 65, 32}, RegistryValueKind.Binary)
        End If
        Dim serializedTopt As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "TrilinearOptimise", Nothing)
        Dim ENTopt As New System.Text.ASCIIEncoding
        Dim Topt As Object = If(TypeOf serializedTopt Is Byte(), ENTopt.GetString(serializedTopt), CLng(serializedTopt))
        Me.TextBox49.Text = Topt
        '(Category)ForceDirtyAll(TextBox50.Text)
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "ForceDirtyAll", Nothing) Is Nothing Then
            Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "ForceDirtyAll", New Byte(3) {68, 78, 65, 32}, RegistryValueKind.Binary)
        End If
        Dim serializedFda As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "ForceDirtyAll", Nothing)
        Dim ENFda As New System.Text.ASCIIEncoding
        ' ForceDirtyAll follows the same create, read and show sequence. Its result goes to
        ' TextBox50.
        Dim Fda As Object = If(TypeOf serializedFda Is Byte(), ENFda.GetString(serializedFda), CLng(serializedFda))
        Me.TextBox50.Text = Fda
        '(Category)ClipOptimizations(TextBox51.Text)
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "ClipOptimizations", Nothing) Is Nothing Then
            Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "ClipOptimizations", New Byte(3) {68, 78, 65, 32}, RegistryValueKind.Binary)
        End If
        Dim serializedCliop As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "ClipOptimizations", Nothing)
        Dim ENCliop As New System.Text.ASCIIEncoding
        ' ClipOptimizations is the last value handled. Every placeholder written during the load
        ' stays in the registry when the handler ends.
        Dim Cliop As Object = If(TypeOf serializedCliop Is Byte(), ENCliop.GetString(serializedCliop), CLng(serializedCliop))
        Me.TextBox51.Text = Cliop
    End Sub
End Class
