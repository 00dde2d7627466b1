''' <summary>
''' Checks that loading the form fills the driver text boxes from the adapter key and its Settings
''' subkey, and that removing the BIOS string empties only its own box.
''' </summary>
Public Class DriverInfoTests
    <Fact>
    Public Sub LoadFillsTheDriverInfoBoxes()
        Seed()
        Registry.SetValue(Key, "Catalyst_Version", "12.10")
        Registry.SetValue(Key & "\Settings", "Device Description", "Radeon")
        Registry.SetValue(Key, "DriverVersion", "9.2.0.0")
        Registry.SetValue(Key, "ReleaseVersion", "8.01")
        Registry.SetValue(Key, "InfSection", "ati2mtag_NI")
        Registry.SetValue(Key, "ProviderName", "Provider")
        Using f = Shown()
            ' The last four expected texts are not set here, so they rely on values already
            ' present when the form loads.
            Assert.Equal({"12.10", "Radeon", "9.2.0.0", "8.01", "ati2mtag_NI", "Provider", "113-B00", "Chip", "DAC", "2048 MB"},
                         {f.TextBox1.Text, f.TextBox2.Text, f.TextBox3.Text, f.TextBox4.Text, f.TextBox5.Text, f.TextBox6.Text,
                          f.TextBox20.Text, f.TextBox21.Text, f.TextBox22.Text, f.TextBox23.Text})
        End Using
        ' Opens the same key writable under LocalMachine so the value can be removed before a new
        ' form loads.
        Registry.LocalMachine.OpenSubKey(Key.Substring(19), True).DeleteValue("HardwareInformation.BiosString")
        Using f = Shown()
            Assert.Equal({"", "Chip", "0"}, {f.TextBox20.Text, f.TextBox21.Text, f.TextBox51.Text})
        End Using
    End Sub
End Class
