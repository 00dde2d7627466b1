Public Class SystemInfoTests
    <Fact>
    Public Sub TimerFillsTheFactsAndWriteValuesStoresTheIdentity()
        Seed()
        Using f = Shown()
            Dim until = Now.AddSeconds(5)
            Do While f.TextBox16.Text = "" AndAlso Now < until
                Application.DoEvents()
                Threading.Thread.Sleep(20)
            Loop
            Assert.EndsWith(" MB", f.TextBox16.Text)
            Assert.EndsWith(" MB", f.TextBox19.Text)
            Assert.Equal(Environment.MachineName, f.TextBox42.Text)
            Assert.Equal(Screen.PrimaryScreen.Bounds.Width & " x " & Screen.PrimaryScreen.Bounds.Height, f.TextBox44.Text)

            f.TabControl1.SelectedTab = f.TabPage3
            f.TextBox1.Text = "13.1"
            f.TextBox2.Text = "Card"
            f.TextBox6.Text = "Maker"
            f.Button2.PerformClick()
        End Using
        Assert.Equal("13.1", Registry.GetValue(Key, "Catalyst_Version", Nothing))
        Assert.Equal("Maker", Registry.GetValue(Key, "ProviderName", Nothing))
        Assert.Null(Registry.GetValue(Key, "Device Description", Nothing))
        Using f = Shown()
            Assert.Equal("Card", f.TextBox2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ProcessWindowListsEachProcessOnce()
        Seed()
        Using f = Shown()
            For Each page In {f.TabPage7, f.TabPage1, f.TabPage7, f.TabPage1, f.TabPage7}
                f.TabControl1.SelectedTab = page
                Application.DoEvents()
            Next
            Dim items = f.ListBox1.Items.Cast(Of String)().ToList()
            Dim own = items.IndexOf("ID: " & Process.GetCurrentProcess().Id)
            Assert.Equal(1, items.Where(Function(s) s = "ID: " & Process.GetCurrentProcess().Id).Count())
            Assert.StartsWith("Name: ", items(own - 1))
            Assert.Equal("", items(own + 12))
            Assert.Equal(0, items.Count Mod 14)
        End Using
    End Sub
End Class
