''' <summary>
''' Checks that the tabs behind TabPage5, TabPage6 and TabPage8 write their boxes to the registry
''' when their button is clicked, and that the filtering degree is selected again by a new form.
''' </summary>
Public Class TuningTabsTests
    <Fact>
    Public Sub AnisotropicFilteringRoundTripsEachDegree()
        Seed()
        ' Each of the five degrees is saved by one form and read back by the next; the three boxes
        ' are set to 1 on every pass, so the values checked after the loop hold what the last pass
        ' wrote.
        For i = 0 To 4
            Using f = Shown()
                f.TabControl1.SelectedTab = f.TabPage5
                f.ComboBox5.SelectedIndex = i
                f.TextBox12.Text = "1"
                f.TextBox48.Text = "1"
                f.TextBox49.Text = "1"
                f.Button9.PerformClick()
            End Using
            Using f = Shown()
                Assert.Equal(i, f.ComboBox5.SelectedIndex)
            End Using
        Next
        Assert.Equal(New Byte() {49, 0}, Umd("HighQualityAF"))
        Assert.Equal(1, Registry.GetValue(Key, "AnisotropyOptimise", Nothing))
        Assert.Equal(1, Registry.GetValue(Key, "TrilinearOptimise", Nothing))
    End Sub

    <Fact>
    Public Sub CrossFireXWritesPowerSettingsAndTheModeIndex()
        Seed()
        Using f = Shown()
            f.TabControl1.SelectedTab = f.TabPage6
            f.TextBox25.Text = "1"
            f.TextBox47.Text = "40000"
            ' Index 3 ends up in MVPUMode as a four-byte UMD value, while the two power numbers go
            ' to the adapter key as integers.
            f.ComboBox6.SelectedIndex = 3
            f.Button11.PerformClick()
        End Using
        Assert.Equal(1, Registry.GetValue(Key, "EnableUlps", Nothing))
        Assert.Equal(40000, Registry.GetValue(Key, "PP_ULPSDelayIntervalInMilliSeconds", Nothing))
        Assert.Equal(New Byte() {51, 0, 0, 0}, Umd("MVPUMode"))
    End Sub

    <Fact>
    Public Sub UvdWritesBothSwitches()
        Seed()
        Using f = Shown()
            f.TabControl1.SelectedTab = f.TabPage8
            f.TextBox45.Text = "1"
            f.TextBox46.Text = "1"
            f.Button13.PerformClick()
        End Using
        Assert.Equal(1, Registry.GetValue(Key, "DisableForceUvdToSclk", Nothing))
        Assert.Equal(1, Registry.GetValue(Key, "DisablePCIEx1LaneUVD", Nothing))
    End Sub
End Class
