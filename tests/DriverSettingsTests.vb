''' <summary>
''' Checks how the driver settings tab loads and saves: absent values are created with a placeholder
''' and present ones are kept. Numbers go to UMD as binary values or to the adapter key as integers,
''' and text or lists no rule accepts change nothing.
''' </summary>
Public Class DriverSettingsTests
    <Fact>
    Public Sub LoadCreatesAnAbsentValueWithThePlaceholderAndLeavesTheOthers()
        Seed()
        ' Removing these values before the form loads makes Load create them, while TFQ is given a
        ' value first to show that an existing one is left as it is.
        For Each n In {"CatalystAI", "ASE", "AAF", "AntiAliasSamples"}
            Registry.LocalMachine.OpenSubKey(Key.Substring(19) & "\UMD", True).DeleteValue(n)
        Next
        Registry.LocalMachine.OpenSubKey(Key.Substring(19), True).DeleteValue("EnableUlps")
        Registry.SetValue(Key & "\UMD", "TFQ", New Byte() {49, 0}, RegistryValueKind.Binary)
        Using f = Shown()
            Assert.Equal(New Byte() {68, 78, 65, 32}, Umd("CatalystAI"))
            Assert.Equal({"DNA ", "DNA ", "0"}, {f.TextBox13.Text, f.TextBox25.Text, f.TextBox51.Text})
            ' ASE, AAF and AntiAliasSamples now hold the placeholder, which matches no combo box
            ' entry, so all three stay unselected.
            Assert.Equal({-1, -1, -1}, {f.ComboBox1.SelectedIndex, f.ComboBox2.SelectedIndex, f.ComboBox3.SelectedIndex})
            Assert.Equal(New Byte() {49, 0}, Umd("TFQ"))
        End Using
    End Sub

    <Fact>
    Public Sub WriteValuesStoresDigitsUnderUmdAndNumbersInTheAdapterKey()
        Seed()
        Using f = Shown()
            f.TabControl1.SelectedTab = f.TabPage2
            f.TextBox13.Text = "2"
            f.TextBox14.Text = "16"
            f.TextBox15.Text = "0 16 24 32"
            f.TextBox12.Text = "1"
            f.TextBox39.Text = "12"
            f.TextBox36.Text = "1"
            f.Button4.PerformClick()
            ' The three UMD values have different byte lengths, four, five and two, while the two
            ' adapter-key names below hold plain integers.
            Assert.Equal(New Byte() {50, 0, 0, 0}, Umd("CatalystAI"))
            Assert.Equal(New Byte() {49, 54, 0, 0, 0}, Umd("ForceZBufferDepth"))
            Assert.Equal(New Byte() {48, 32, 49, 54, 32, 50, 52, 32, 51, 50, 0}, Umd("ForceZBufferDepth_SET"))
            Assert.Equal(New Byte() {49, 0}, Umd("HighQualityAF"))
            Assert.Equal(12, Registry.GetValue(Key, "MTMinWorkerThreads", Nothing))
            Assert.Equal(1, Registry.GetValue(Key, "DisableOGL10BitPixelFormats", Nothing))

            ' A number or a list that no branch accepts leaves the value as it was.
            f.TextBox14.Text = "8"
            f.TextBox15.Text = "0 16"
            f.TextBox39.Text = "5"
            f.Button4.PerformClick()
            Assert.Equal(New Byte() {49, 54, 0, 0, 0}, Umd("ForceZBufferDepth"))
            ' Only the length is checked; it equals the eleven bytes written by the first click,
            ' so the list was not replaced.
            Assert.Equal(11, Umd("ForceZBufferDepth_SET").Length)
            Assert.Equal(12, Registry.GetValue(Key, "MTMinWorkerThreads", Nothing))
        End Using
    End Sub

    <Fact>
    Public Sub TextThatIsNoNumberWritesNothingAndTheRestIsWritten()
        Seed()
        Using f = Shown()
            f.TabControl1.SelectedTab = f.TabPage2
            f.TextBox13.Text = "1"
            f.TextBox8.Text = "x"
            f.TextBox9.Text = "1"
            f.TextBox25.Text = ""
            f.TextBox51.Text = "1"
            ' The click goes on past the box holding "x", so the values asserted below are still
            ' written.
            f.Button4.PerformClick()
            Assert.Equal(New Byte() {49, 0, 0, 0}, Umd("CatalystAI"))
            Assert.Equal(New Byte() {48, 0}, Umd("EnableTripleBuffering"))
            Assert.Equal(New Byte() {49, 0, 0, 0}, Umd("ExportCompressedTex"))
            Assert.Equal(0, Registry.GetValue(Key, "EnableUlps", Nothing))
            Assert.Equal(1, Registry.GetValue(Key, "ClipOptimizations", Nothing))
        End Using
    End Sub
End Class
