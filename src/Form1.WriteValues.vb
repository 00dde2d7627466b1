' Writes graphics-driver settings from the form's text boxes and combo boxes into two registry
' keys under HKEY_LOCAL_MACHINE: DWORD values go to the adapter key ending in 0000, and binary
' values go to its UMD subkey. One click handler reads each control in a fixed order and writes
' the matching value only when the control holds one of the choices it knows. Number turns box
' text into a Double so that unknown or empty text matches nothing. Each setting is decided on its
' own, and none depends on another.
Imports Microsoft.Win32
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any of the six listed buttons runs this same handler, so they all write the same full set of
    ''' values. Nothing is read back; the handler only writes. Each block compares one control
    ''' against fixed choices and calls Registry.SetValue once per matching value, so a control
    ''' whose content matches no branch leaves its registry value as it was.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button11.Click, Button9.Click, Button7.Click, Button4.Click, Button1.Click, Button13.Click
        ' The Text property is compared with a number, so Visual Basic converts the text to a
        ' number first. That means " 2" or "2.0" match 2. Empty or non-numeric text matches no
        ' branch and writes nothing, and the later settings are still applied. The same holds
        ' for every numeric comparison below.
        If Number(TextBox13.Text) = 2 Then
            ' Every branch declares its own c with the full key path. Registry.SetValue parses the
            ' root name from the front of that string and creates the subkey if it is missing, so
            ' each branch's path must be spelled the same as the others for all writes to land in
            ' one key.
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            ' Binary values hold the character code of each digit, followed by zero bytes. Here 2
            ' becomes 50, the code of "2", then three zeros. In the same way 1 gives 49 and 0
            ' gives 48, so the stored bytes spell the chosen digit rather than hold it as a binary
            ' number.
            Dim b() As Byte = {50, 0, 0, 0}
            ' Writing under HKEY_LOCAL_MACHINE usually needs administrator rights. If SetValue
            ' throws, the handler stops at that point: values written earlier stay written, and
            ' the ones after it are not written at all.
            Registry.SetValue(c, "CatalystAI", b, RegistryValueKind.Binary)
        ElseIf Number(TextBox13.Text) = 1 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {49, 0, 0, 0}
            Registry.SetValue(c, "CatalystAI", b, RegistryValueKind.Binary)
        ElseIf Number(TextBox13.Text) = 0 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {48, 0, 0, 0}
            Registry.SetValue(c, "CatalystAI", b, RegistryValueKind.Binary)
        End If
        ' Boxes with two branches act only on 0 or 1. Any other number writes nothing, and so
        ' does text that is not a number, as described above.
        If Number(TextBox8.Text) = 1 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {49, 0, 0, 0}
            ' The boolean-style UMD values follow the same pattern as CatalystAI: one digit code
            ' and three zero bytes, so 1 becomes {49, 0, 0, 0}.
            Registry.SetValue(c, "EnableTripleBuffering", b, RegistryValueKind.Binary)
        ElseIf Number(TextBox8.Text) = 0 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {48, 0, 0, 0}
            Registry.SetValue(c, "EnableTripleBuffering", b, RegistryValueKind.Binary)
        End If
        If Number(TextBox9.Text) = 1 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {49, 0, 0, 0}
            Registry.SetValue(c, "ExportCompressedTex", b, RegistryValueKind.Binary)
        ElseIf Number(TextBox9.Text) = 0 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {48, 0, 0, 0}
            Registry.SetValue(c, "ExportCompressedTex", b, RegistryValueKind.Binary)
        End If
        If Number(TextBox14.Text) = 0 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {48, 0, 0, 0}
            ' ForceZBufferDepth takes only 0, 16, 24 or 32; any other number, such as 8, writes
            ' nothing. Each choice stores its digit codes and then three zero bytes, so 0 gives
            ' four bytes and each two-digit depth gives five.
            Registry.SetValue(c, "ForceZBufferDepth", b, RegistryValueKind.Binary)
        ElseIf Number(TextBox14.Text) = 16 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            ' Here 16 is traced as 49 ("1"), 54 ("6"), 0, 0, 0. For 24 the bytes are 50, 52 and
            ' three zeros, and for 32 they are 51, 50 and three zeros.
            Dim b() As Byte = {49, 54, 0, 0, 0}
            Registry.SetValue(c, "ForceZBufferDepth", b, RegistryValueKind.Binary)
        ElseIf Number(TextBox14.Text) = 24 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {50, 52, 0, 0, 0}
            Registry.SetValue(c, "ForceZBufferDepth", b, RegistryValueKind.Binary)
        ElseIf Number(TextBox14.Text) = 32 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {51, 50, 0, 0, 0}
            Registry.SetValue(c, "ForceZBufferDepth", b, RegistryValueKind.Binary)
        End If
        ' This box is compared as plain text, not through Number, so only the exact strings "0 16
        ' 24" or "0 16 24 32" match. Extra spaces, other separators or any other list write
        ' nothing.
        If TextBox15.Text = "0 16 24" Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            ' The bytes are the character codes of the matched text followed by a single zero
            ' byte. For "0 16 24" that gives 48, then 32 (the space), then 49 and 54, another 32,
            ' then 50 and 52, and finally 0. The second branch continues with 32, 51, 50 for " 32"
            ' before the zero.
            Dim b() As Byte = {48, 32, 49, 54, 32, 50, 52, 0}
            Registry.SetValue(c, "ForceZBufferDepth_SET", b, RegistryValueKind.Binary)
        ElseIf TextBox15.Text = "0 16 24 32" Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {48, 32, 49, 54, 32, 50, 52, 32, 51, 50, 0}
            Registry.SetValue(c, "ForceZBufferDepth_SET", b, RegistryValueKind.Binary)
        End If
        If Number(TextBox11.Text) = 1 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {49, 0, 0, 0}
            Registry.SetValue(c, "GI", b, RegistryValueKind.Binary)
        ElseIf Number(TextBox11.Text) = 0 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {48, 0, 0, 0}
            Registry.SetValue(c, "GI", b, RegistryValueKind.Binary)
        End If
        If Number(TextBox12.Text) = 1 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            ' HighQualityAF, and later MLF, TFQ, SurfaceFormatReplacements, EQAA and the combo-box
            ' values, are written as one digit code plus a single zero byte, not three. Each value
            ' name keeps its own length in every branch, so a changed length would change what is
            ' stored for that name.
            Dim b() As Byte = {49, 0}
            Registry.SetValue(c, "HighQualityAF", b, RegistryValueKind.Binary)
        ElseIf Number(TextBox12.Text) = 0 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {48, 0}
            Registry.SetValue(c, "HighQualityAF", b, RegistryValueKind.Binary)
        End If
        ' TextureLod accepts 0 to 3, and each digit maps to its code (48 to 51) followed by three
        ' zeros. Checking from 3 downward does not change the outcome, because each branch tests a
        ' different exact number.
        If Number(TextBox7.Text) = 3 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {51, 0, 0, 0}
            Registry.SetValue(c, "TextureLod", b, RegistryValueKind.Binary)
        ElseIf Number(TextBox7.Text) = 2 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {50, 0, 0, 0}
            Registry.SetValue(c, "TextureLod", b, RegistryValueKind.Binary)
        ElseIf Number(TextBox7.Text) = 1 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {49, 0, 0, 0}
            Registry.SetValue(c, "TextureLod", b, RegistryValueKind.Binary)
        ElseIf Number(TextBox7.Text) = 0 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {48, 0, 0, 0}
            Registry.SetValue(c, "TextureLod", b, RegistryValueKind.Binary)
        End If
        If Number(TextBox10.Text) = 1 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {49, 0, 0, 0}
            Registry.SetValue(c, "TextureOpt", b, RegistryValueKind.Binary)
        ElseIf Number(TextBox10.Text) = 0 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {48, 0, 0, 0}
            Registry.SetValue(c, "TextureOpt", b, RegistryValueKind.Binary)
        End If
        If Number(TextBox25.Text) = 1 Then
            ' EnableUlps is written to the adapter key itself, not to UMD, and as a DWORD holding
            ' the plain number 1 or 0 instead of digit codes. This is true of every value set
            ' through an Integer in this handler.
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            ' The Integer is stored as a 32-bit DWORD because RegistryValueKind.DWord is given.
            ' Passing the kind explicitly keeps SetValue from choosing it from the object's type.
            Dim d As Integer = 1
            Registry.SetValue(c, "EnableUlps", d, RegistryValueKind.DWord)
        ElseIf Number(TextBox25.Text) = 0 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 0
            Registry.SetValue(c, "EnableUlps", d, RegistryValueKind.DWord)
        End If
        If Number(TextBox26.Text) = 1 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {49, 0}
            Registry.SetValue(c, "MLF", b, RegistryValueKind.Binary)
        ElseIf Number(TextBox26.Text) = 0 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {48, 0}
            Registry.SetValue(c, "MLF", b, RegistryValueKind.Binary)
        End If
        ' TFQ accepts 0, 1 or 2. For example, 2 is stored as {50, 0}, its digit code and one zero
        ' byte.
        If Number(TextBox27.Text) = 2 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {50, 0}
            Registry.SetValue(c, "TFQ", b, RegistryValueKind.Binary)
        ElseIf Number(TextBox27.Text) = 1 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {49, 0}
            Registry.SetValue(c, "TFQ", b, RegistryValueKind.Binary)
        ElseIf Number(TextBox27.Text) = 0 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {48, 0}
            Registry.SetValue(c, "TFQ", b, RegistryValueKind.Binary)
        End If
        If Number(TextBox28.Text) = 1 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {49, 0}
            Registry.SetValue(c, "SurfaceFormatReplacements", b, RegistryValueKind.Binary)
        ElseIf Number(TextBox28.Text) = 0 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {48, 0}
            Registry.SetValue(c, "SurfaceFormatReplacements", b, RegistryValueKind.Binary)
        End If

        ' SelectedItem is an Object compared with a String, so the comparison is made on text at
        ' run time. With nothing selected, SelectedItem is Nothing, which Visual Basic treats as
        ' an empty string here, so no branch matches and no AA value is written. The item text in
        ' the designer must match these strings exactly, or the branch is never taken.
        If ComboBox1.SelectedItem = "Multi-sample AA" Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {45, 0, 49, 0}
            Registry.SetValue(c, "ASD", b, RegistryValueKind.Binary)
            Dim d As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim h() As Byte = {48, 0}
            Registry.SetValue(d, "ASE", h, RegistryValueKind.Binary)
            Dim f As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim g() As Byte = {48, 0}
            Registry.SetValue(f, "ASTT", g, RegistryValueKind.Binary)
        ElseIf ComboBox1.SelectedItem = "Adaptive Multi-sample AA" Then
            ' Each ComboBox1 choice writes three values, ASD, ASE and ASTT, together. For example,
            ' "Adaptive Multi-sample AA" stores {49, 0} for ASD, {48, 0} for ASE and {49, 0} for
            ' ASTT. The three are always set as a group, never one alone.
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {49, 0}
            Registry.SetValue(c, "ASD", b, RegistryValueKind.Binary)
            Dim d As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim h() As Byte = {48, 0}
            Registry.SetValue(d, "ASE", h, RegistryValueKind.Binary)
            Dim f As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim g() As Byte = {49, 0}
            Registry.SetValue(f, "ASTT", g, RegistryValueKind.Binary)
        ElseIf ComboBox1.SelectedItem = "Super-sample AA" Then
            ' "Super-sample AA" stores {49, 0} in all three values, so it differs from the
            ' adaptive choice only in ASE.
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {49, 0}
            Registry.SetValue(c, "ASD", b, RegistryValueKind.Binary)
            Dim d As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim h() As Byte = {49, 0}
            Registry.SetValue(d, "ASE", h, RegistryValueKind.Binary)
            Dim f As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim g() As Byte = {49, 0}
            Registry.SetValue(f, "ASTT", g, RegistryValueKind.Binary)
        End If

        ' Only the "Standard" and "Edge-detect" items write AAF, as the digit codes of 0 and 3
        ' respectively. Any other item leaves AAF unchanged.
        If ComboBox2.SelectedItem = "Standard" Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {48, 0}
            Registry.SetValue(c, "AAF", b, RegistryValueKind.Binary)
        ElseIf ComboBox2.SelectedItem = "Edge-detect" Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {51, 0}
            Registry.SetValue(c, "AAF", b, RegistryValueKind.Binary)
        End If

        ' Each item stores one number, even when its text names two sample counts.
        ' "Standard:2,Edge-detect:12" stores 0 as {48, 0}, while "Standard:2" stores 2 as {50, 0}.
        ' "Standard:4,Edge-detect:12" stores 4, and "Standard:8,Edge-detect:24" stores 8.
        If ComboBox3.SelectedItem = "Standard:2,Edge-detect:12" Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {48, 0}
            Registry.SetValue(c, "AntiAliasSamples", b, RegistryValueKind.Binary)
        ElseIf ComboBox3.SelectedItem = "Standard:2" Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {50, 0}
            Registry.SetValue(c, "AntiAliasSamples", b, RegistryValueKind.Binary)
        ElseIf ComboBox3.SelectedItem = "Standard:4,Edge-detect:12" Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {52, 0}
            Registry.SetValue(c, "AntiAliasSamples", b, RegistryValueKind.Binary)
        ElseIf ComboBox3.SelectedItem = "Standard:8,Edge-detect:24" Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {56, 0}
            Registry.SetValue(c, "AntiAliasSamples", b, RegistryValueKind.Binary)
        ElseIf ComboBox3.SelectedItem = "Standard:16" Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            ' 16 needs two digit codes, 49 and 54, before the zero byte, so this array is one byte
            ' longer than the single-digit choices.
            Dim b() As Byte = {49, 54, 0}
            Registry.SetValue(c, "AntiAliasSamples", b, RegistryValueKind.Binary)
        End If

        ' "Application Settings" writes 1 to AntiAlias here, while the same item text in ComboBox5
        ' writes 0 to AnisoDegree. The two boxes are matched separately, even though the item text
        ' is the same.
        If ComboBox4.SelectedItem = "Application Settings" Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {49, 0}
            Registry.SetValue(c, "AntiAlias", b, RegistryValueKind.Binary)
        ElseIf ComboBox4.SelectedItem = "User Defined" Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {50, 0}
            Registry.SetValue(c, "AntiAlias", b, RegistryValueKind.Binary)
        End If

        If ComboBox5.SelectedItem = "Application Settings" Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {48, 0}
            Registry.SetValue(c, "AnisoDegree", b, RegistryValueKind.Binary)
        ElseIf ComboBox5.SelectedItem = "2x" Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            ' The multiplier text maps to its number's digit codes: "2x" gives {50, 0}, "4x" gives
            ' {52, 0} and "8x" gives {56, 0}.
            Dim b() As Byte = {50, 0}
            Registry.SetValue(c, "AnisoDegree", b, RegistryValueKind.Binary)
        ElseIf ComboBox5.SelectedItem = "4x" Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {52, 0}
            Registry.SetValue(c, "AnisoDegree", b, RegistryValueKind.Binary)
        ElseIf ComboBox5.SelectedItem = "8x" Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {56, 0}
            Registry.SetValue(c, "AnisoDegree", b, RegistryValueKind.Binary)
        ElseIf ComboBox5.SelectedItem = "16x" Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            ' Here 16 is its two digit codes and one zero byte (49, 54, 0), as AntiAliasSamples
            ' stores it. The single-digit choices above use one digit code and one zero byte.
            Dim b() As Byte = {49, 54, 0}
            Registry.SetValue(c, "AnisoDegree", b, RegistryValueKind.Binary)
        End If

        ' The five items map to the digits 0 to 4 in the order tested here, each stored as its
        ' digit code plus three zero bytes. For example, "Checker board" gives {51, 0, 0, 0}.
        If ComboBox6.SelectedItem = "Off" Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {48, 0, 0, 0}
            Registry.SetValue(c, "MVPUMode", b, RegistryValueKind.Binary)
        ElseIf ComboBox6.SelectedItem = "AFR" Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {49, 0, 0, 0}
            Registry.SetValue(c, "MVPUMode", b, RegistryValueKind.Binary)
        ElseIf ComboBox6.SelectedItem = "Scissors" Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {50, 0, 0, 0}
            Registry.SetValue(c, "MVPUMode", b, RegistryValueKind.Binary)
        ElseIf ComboBox6.SelectedItem = "Checker board" Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {51, 0, 0, 0}
            Registry.SetValue(c, "MVPUMode", b, RegistryValueKind.Binary)
        ElseIf ComboBox6.SelectedItem = "Super AA" Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {52, 0, 0, 0}
            Registry.SetValue(c, "MVPUMode", b, RegistryValueKind.Binary)
        End If

        If Number(TextBox36.Text) = 1 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 1
            ' This DWORD goes to the adapter key like EnableUlps: 1 or 0 as a plain number.
            Registry.SetValue(c, "DisableOGL10BitPixelFormats", d, RegistryValueKind.DWord)
        ElseIf Number(TextBox36.Text) = 0 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 0
            Registry.SetValue(c, "DisableOGL10BitPixelFormats", d, RegistryValueKind.DWord)
        End If
        If Number(TextBox37.Text) = 1 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {49, 0}
            Registry.SetValue(c, "EQAA", b, RegistryValueKind.Binary)
        ElseIf Number(TextBox37.Text) = 0 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\UMD"
            Dim b() As Byte = {48, 0}
            Registry.SetValue(c, "EQAA", b, RegistryValueKind.Binary)
        End If
        ' MTMinWorkerThreads accepts only 0, 1, 2, 3, 4, 6, 8 or 12. Numbers in between, such as 5
        ' or 10, write nothing. The written DWORD is the same number that was matched.
        If Number(TextBox39.Text) = 12 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 12
            Registry.SetValue(c, "MTMinWorkerThreads", d, RegistryValueKind.DWord)
        ElseIf Number(TextBox39.Text) = 8 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 8
            Registry.SetValue(c, "MTMinWorkerThreads", d, RegistryValueKind.DWord)
        ElseIf Number(TextBox39.Text) = 6 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 6
            Registry.SetValue(c, "MTMinWorkerThreads", d, RegistryValueKind.DWord)
        ElseIf Number(TextBox39.Text) = 4 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 4
            Registry.SetValue(c, "MTMinWorkerThreads", d, RegistryValueKind.DWord)
        ElseIf Number(TextBox39.Text) = 3 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 3
            Registry.SetValue(c, "MTMinWorkerThreads", d, RegistryValueKind.DWord)
        ElseIf Number(TextBox39.Text) = 2 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 2
            Registry.SetValue(c, "MTMinWorkerThreads", d, RegistryValueKind.DWord)
        ElseIf Number(TextBox39.Text) = 1 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 1
            Registry.SetValue(c, "MTMinWorkerThreads", d, RegistryValueKind.DWord)
        ElseIf Number(TextBox39.Text) = 0 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 0
            Registry.SetValue(c, "MTMinWorkerThreads", d, RegistryValueKind.DWord)
        End If
        ' MTMaxWorkerThreads accepts the same set of numbers as the minimum above, and it is
        ' checked on its own. The pair written is whatever each box holds, and nothing compares
        ' one with the other.
        If Number(TextBox40.Text) = 12 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 12
            Registry.SetValue(c, "MTMaxWorkerThreads", d, RegistryValueKind.DWord)
        ElseIf Number(TextBox40.Text) = 8 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 8
            Registry.SetValue(c, "MTMaxWorkerThreads", d, RegistryValueKind.DWord)
        ElseIf Number(TextBox40.Text) = 6 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 6
            Registry.SetValue(c, "MTMaxWorkerThreads", d, RegistryValueKind.DWord)
        ElseIf Number(TextBox40.Text) = 4 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 4
            Registry.SetValue(c, "MTMaxWorkerThreads", d, RegistryValueKind.DWord)
        ElseIf Number(TextBox40.Text) = 3 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 3
            Registry.SetValue(c, "MTMaxWorkerThreads", d, RegistryValueKind.DWord)
        ElseIf Number(TextBox40.Text) = 2 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 2
            Registry.SetValue(c, "MTMaxWorkerThreads", d, RegistryValueKind.DWord)
        ElseIf Number(TextBox40.Text) = 1 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 1
            Registry.SetValue(c, "MTMaxWorkerThreads", d, RegistryValueKind.DWord)
        ElseIf Number(TextBox40.Text) = 0 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 0
            Registry.SetValue(c, "MTMaxWorkerThreads", d, RegistryValueKind.DWord)
        End If
        If Number(TextBox41.Text) = 1 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 1
            Registry.SetValue(c, "OGLConvertTextures32To16", d, RegistryValueKind.DWord)
        ElseIf Number(TextBox41.Text) = 0 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 0
            Registry.SetValue(c, "OGLConvertTextures32To16", d, RegistryValueKind.DWord)
        End If
        If Number(TextBox45.Text) = 1 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 1
            Registry.SetValue(c, "DisableForceUvdToSclk", d, RegistryValueKind.DWord)
        ElseIf Number(TextBox45.Text) = 0 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 0
            Registry.SetValue(c, "DisableForceUvdToSclk", d, RegistryValueKind.DWord)
        End If
        If Number(TextBox46.Text) = 1 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 1
            Registry.SetValue(c, "DisablePCIEx1LaneUVD", d, RegistryValueKind.DWord)
        ElseIf Number(TextBox46.Text) = 0 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 0
            Registry.SetValue(c, "DisablePCIEx1LaneUVD", d, RegistryValueKind.DWord)
        End If
        ' Only 10000, 20000, 30000 or 40000 are written, as plain DWORD numbers. Any other value,
        ' such as 25000, leaves PP_ULPSDelayIntervalInMilliSeconds unchanged.
        If Number(TextBox47.Text) = 40000 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 40000
            Registry.SetValue(c, "PP_ULPSDelayIntervalInMilliSeconds", d, RegistryValueKind.DWord)
        ElseIf Number(TextBox47.Text) = 30000 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 30000
            Registry.SetValue(c, "PP_ULPSDelayIntervalInMilliSeconds", d, RegistryValueKind.DWord)
        ElseIf Number(TextBox47.Text) = 20000 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 20000
            Registry.SetValue(c, "PP_ULPSDelayIntervalInMilliSeconds", d, RegistryValueKind.DWord)
        ElseIf Number(TextBox47.Text) = 10000 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 10000
            Registry.SetValue(c, "PP_ULPSDelayIntervalInMilliSeconds", d, RegistryValueKind.DWord)
        End If
        If Number(TextBox48.Text) = 1 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 1
            Registry.SetValue(c, "AnisotropyOptimise", d, RegistryValueKind.DWord)
        ElseIf Number(TextBox48.Text) = 0 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 0
            Registry.SetValue(c, "AnisotropyOptimise", d, RegistryValueKind.DWord)
        End If
        If Number(TextBox49.Text) = 1 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 1
            Registry.SetValue(c, "TrilinearOptimise", d, RegistryValueKind.DWord)
        ElseIf Number(TextBox49.Text) = 0 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 0
            Registry.SetValue(c, "TrilinearOptimise", d, RegistryValueKind.DWord)
        End If
        If Number(TextBox50.Text) = 1 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 1
            Registry.SetValue(c, "ForceDirtyAll", d, RegistryValueKind.DWord)
        ElseIf Number(TextBox50.Text) = 0 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 0
            Registry.SetValue(c, "ForceDirtyAll", d, RegistryValueKind.DWord)
        End If
        ' ClipOptimizations is the last setting written. If any earlier SetValue throws, this one
        ' and every other value after the failing call are skipped.
        If Number(TextBox51.Text) = 1 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 1
            Registry.SetValue(c, "ClipOptimizations", d, RegistryValueKind.DWord)
        ElseIf Number(TextBox51.Text) = 0 Then
            Dim c As String = "HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000"
            Dim d As Integer = 0
            Registry.SetValue(c, "ClipOptimizations", d, RegistryValueKind.DWord)
        End If
    End Sub

    ''' <summary>
    ''' A box's text as a number, for the comparisons here, in Form1_Load and in Button3_Click.
    ''' Empty or non-numeric text, such as the placeholder, gives NaN, which equals no number, so
    ''' it matches no branch.
    ''' </summary>
    Private Function Number(ByVal text As String) As Double
        ' IsNumeric guards the implicit conversion in Return text, which would otherwise throw for
        ' text such as "abc". The result is a Double compared against whole numbers, so "1.5"
        ' matches neither 1 nor 2, and so writes nothing.
        If IsNumeric(text) Then Return text
        ' NaN compares unequal even to NaN, so every equality test in the handler is false for
        ' this result.
        Return Double.NaN
    End Function

End Class
