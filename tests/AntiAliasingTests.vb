''' <summary>
''' Checks that each anti-aliasing combo box choice is saved as binary UMD values and selected again
''' by a newly shown form, and that a stored combination matching no entry selects nothing.
''' </summary>
Public Class AntiAliasingTests
    <Fact>
    Public Sub EachChoiceIsWrittenAndSelectedAgainByANewForm()
        ' The bytes as text, a dot for each zero byte.
        Dim modes = {"-.1.|0.|0.", "1.|0.|1.", "1.|1.|1."}
        Dim samples = {"0.", "2.", "4.", "8.", "16."}
        Seed()
        For i = 0 To 4
            ' Each pass picks different indexes; for i = 4, picked is {1, 0, 4, 1}, so the
            ' expected texts are modes(1), "0." for AAF, samples(4) and "2." for AntiAlias.
            Dim picked = {i Mod 3, i Mod 2, i, (i + 1) Mod 2}
            Using f = Shown()
                f.TabControl1.SelectedTab = f.TabPage4
                f.ComboBox1.SelectedIndex = picked(0)
                f.ComboBox2.SelectedIndex = picked(1)
                f.ComboBox3.SelectedIndex = picked(2)
                f.ComboBox4.SelectedIndex = picked(3)
                f.Button7.PerformClick()
            End Using
            Assert.Equal(modes(i Mod 3), UmdText("ASD") & "|" & UmdText("ASE") & "|" & UmdText("ASTT"))
            Assert.Equal(If(i Mod 2 = 0, "0.", "3."), UmdText("AAF"))
            Assert.Equal(samples(i), UmdText("AntiAliasSamples"))
            Assert.Equal(If(i Mod 2 = 0, "2.", "1."), UmdText("AntiAlias"))
            Using f = Shown()
                Assert.Equal(picked, {f.ComboBox1.SelectedIndex, f.ComboBox2.SelectedIndex, f.ComboBox3.SelectedIndex, f.ComboBox4.SelectedIndex})
            End Using
        Next
    End Sub

    <Fact>
    Public Sub AModePairThatNoEntryStandsForSelectsNothing()
        Seed()
        ' Only ASE changes, so the three mode values together no longer match any row of modes.
        Registry.SetValue(Key & "\UMD", "ASE", New Byte() {49, 0}, RegistryValueKind.Binary)
        Using f = Shown()
            Assert.Equal(-1, f.ComboBox1.SelectedIndex)
        End Using
    End Sub
End Class
