''' <summary>
''' Checks that the form's timer fills in system facts, that saving the information tab stores the
''' identity texts, and that the process list built while processes come and go names each process
''' once.
''' </summary>
Public Class SystemInfoTests
    <Fact>
    Public Sub TimerFillsTheFactsAndWriteValuesStoresTheIdentity()
        Seed()
        Using f = Shown()
            ' Messages are pumped for up to five seconds so the form's timer can fill TextBox16.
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
        ' Device Description is not stored on Key itself, yet a new form shows "Card", matching
        ' the load test that reads it from the Settings subkey.
        Assert.Null(Registry.GetValue(Key, "Device Description", Nothing))
        Using f = Shown()
            Assert.Equal("Card", f.TextBox2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ProcessWindowListsEachProcessOnceWhileOthersEnd()
        Seed()
        ' The shell loop starts a new sleep process about every five milliseconds, so processes
        ' end while the list is being built.
        Using f = Shown(), churn = Process.Start("sh", "-c ""while :; do sleep 0.005; done""")
            Try
                For Each page In {f.TabPage7, f.TabPage1, f.TabPage7, f.TabPage1, f.TabPage7, f.TabPage1, f.TabPage7}
                    f.TabControl1.SelectedTab = page
                    Application.DoEvents()
                Next
            Finally
                churn.Kill()
            End Try
            Dim items = f.ListBox1.Items.Cast(Of String)().ToList()
            ' Each process takes fourteen lines, with the name first, the ID second and an empty
            ' line last; distinct IDs show that a rebuilt list does not repeat entries.
            Assert.Equal(0, items.Count Mod 14)
            Dim ids = Enumerable.Range(0, items.Count \ 14).Select(Function(i) items(i * 14 + 1)).ToList()
            Assert.All(Enumerable.Range(0, ids.Count), Sub(i) Assert.StartsWith("Name: ", items(i * 14)))
            Assert.All(Enumerable.Range(0, ids.Count), Sub(i) Assert.Equal("", items(i * 14 + 13)))
            Assert.Equal(ids.Count, ids.Distinct().Count())
            Assert.Contains("ID: " & Process.GetCurrentProcess().Id, ids)
        End Using
    End Sub
End Class
