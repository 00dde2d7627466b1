' Partial form class that shows live memory and machine figures, lists running processes with
' their memory counters, and writes six string values from text boxes into a device class registry
' key. A timer tick rewrites seven info boxes each time it fires. The process list is rebuilt
' whenever the list box's visibility changes, and the registry write happens only on a button
' click. Each tab page redraws itself on a click or a caption change. A recursive helper can
' attach one shared text-changed handler to every text box nested under a given control.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These are declared WithEvents because the Handles clauses below need that to wire the tab
    ''' page and list box events.
    ''' </summary>
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Bytes are divided by 1048576 (1024 × 1024) to give megabytes, formatted with no decimals
        ' and parsed back to a Double. So an 8589934592-byte total shows as "8192 MB", 1.6 MB
        ' rounds to "2 MB", and anything under half a megabyte shows as "0 MB".
        TextBox16.Text = Double.Parse((My.Computer.Info.TotalPhysicalMemory / 1048576).ToString("##0")) & " MB"
        TextBox17.Text = Double.Parse((My.Computer.Info.AvailablePhysicalMemory / 1048576).ToString("##0")) & " MB"
        TextBox18.Text = Double.Parse((My.Computer.Info.TotalVirtualMemory / 1048576).ToString("##0")) & " MB"
        TextBox19.Text = Double.Parse((My.Computer.Info.AvailableVirtualMemory / 1048576).ToString("##0")) & " MB"
        ' The name, device and bounds are reread on every tick, although they rarely change while
        ' the form is open.
        TextBox42.Text = My.Computer.Name
        ' My.Computer.Screen is the primary screen only, and its bounds are in pixels, giving text
        ' such as "1920 x 1080".
        TextBox43.Text = My.Computer.Screen.DeviceName
        TextBox44.Text = My.Computer.Screen.Bounds.Width & " x " & My.Computer.Screen.Bounds.Height
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Each SetValue opens or creates the key under HKEY_LOCAL_MACHINE and stores the box text
        ' as a string value. The process needs write rights there, and an exception leaves this
        ' handler with the earlier values already written and the later ones not.
        Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "Catalyst_Version", TextBox1.Text)
        ' Only this value goes to the Settings subkey; the other five are written to the 0000 key
        ' itself.
        Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000\Settings", "Device Description", TextBox2.Text)
        Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "DriverVersion", TextBox3.Text)
        Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "ReleaseVersion", TextBox4.Text)
        Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "InfSection", TextBox5.Text)
        Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\{4D36E968-E325-11CE-BFC1-08002BE10318}\0000", "ProviderName", TextBox6.Text)
    End Sub

    ''' <summary>
    ''' Writes 14 items per process: 13 fields and a blank separator. Any code that indexes into the
    ''' list depends on that stride. The list is cleared first, so every visibility change shows
    ''' each running process once.
    ''' </summary>
    Private Sub ListProcesses() Handles ListBox1.VisibleChanged
        ListBox1.Items.Clear()
        For Each process1 As Process In Process.GetProcesses()
            ' Records where this process's items begin, so a failure part-way through can remove
            ' just those items and keep the earlier processes intact.
            Dim first As Integer = ListBox1.Items.Count
            ' Only InvalidOperationException is caught here; any other exception from a property
            ' ends the whole refresh with the list partly built.
            Try
                ListBox1.Items.Add("Name: " & process1.ProcessName)
                ListBox1.Items.Add("ID: " & process1.Id)
                ListBox1.Items.Add("Session ID: " & process1.SessionId)
                ListBox1.Items.Add("Base Priority: " & process1.BasePriority)
                ' Uses the same byte-to-megabyte rounding as the timer, applied to each 64-bit
                ' counter.
                ListBox1.Items.Add("Private Memory Size: " & Double.Parse((process1.PrivateMemorySize64 / 1048576).ToString("##0")) & " MB")
                ListBox1.Items.Add("Virtual Memory Size: " & Double.Parse((process1.VirtualMemorySize64 / 1048576).ToString("##0")) & " MB")
                ListBox1.Items.Add("Working Set: " & Double.Parse((process1.WorkingSet64 / 1048576).ToString("##0")) & " MB")
                ListBox1.Items.Add("Non Paged System Memory Size: " & Double.Parse((process1.NonpagedSystemMemorySize64 / 1048576).ToString("##0")) & " MB")
                ListBox1.Items.Add("Paged Memory Size: " & Double.Parse((process1.PagedMemorySize64 / 1048576).ToString("##0")) & " MB")
                ListBox1.Items.Add("Paged System Memory Size: " & Double.Parse((process1.PagedSystemMemorySize64 / 1048576).ToString("##0")) & " MB")
                ListBox1.Items.Add("Peak Paged Memory Size: " & Double.Parse((process1.PeakPagedMemorySize64 / 1048576).ToString("##0")) & " MB")
                ListBox1.Items.Add("Peak Virtual Memory Size: " & Double.Parse((process1.PeakVirtualMemorySize64 / 1048576).ToString("##0")) & " MB")
                ListBox1.Items.Add("Peak Working Set: " & Double.Parse((process1.PeakWorkingSet64 / 1048576).ToString("##0")) & " MB")
                ListBox1.Items.Add("")
            Catch ex As InvalidOperationException
                ' Under Mono a process that ends while listed throws: leave it out whole, as the
                ' Windows snapshot does.
                Do While ListBox1.Items.Count > first
                    ' Removing at the fixed index works because each removal shifts later items
                    ' down. For example, with three processes listed (42 items), a fourth that
                    ' fails after five adds leaves 47 items, and index 42 is removed five times.
                    ListBox1.Items.RemoveAt(first)
                Loop
            End Try
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click
        ' Refresh invalidates the page and repaints it at once, so its child controls redraw
        ' straight after the click; the same pattern repeats for every page below.
        TabPage1.Refresh()
    End Sub

    Private Sub TabPage1_Textchanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.TextChanged
        ' Repaints after the tab's caption text changes.
        TabPage1.Refresh()
    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click
        TabPage2.Refresh()
    End Sub

    Private Sub TabPage2_Textchanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.TextChanged
        TabPage2.Refresh()
    End Sub

    Private Sub TabPage3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.Click
        TabPage3.Refresh()
    End Sub

    Private Sub TabPage3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.TextChanged
        TabPage3.Refresh()
    End Sub

    Private Sub TabPage4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage4.Click
        TabPage4.Refresh()
    End Sub

    Private Sub TabPage4_Textchanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage4.TextChanged
        TabPage4.Refresh()
    End Sub

    Private Sub TabPage5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage5.Click
        TabPage5.Refresh()
    End Sub

    Private Sub TabPage5_Textchanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage5.TextChanged
        TabPage5.Refresh()
    End Sub

    Private Sub TabPage6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage6.Click
        TabPage6.Refresh()
    End Sub

    Private Sub TabPage6_Textchanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage6.TextChanged
        TabPage6.Refresh()
    End Sub

    Private Sub TabPage7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage7.Click
        TabPage7.Refresh()
    End Sub

    Private Sub TabPage7_Textchanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage7.TextChanged
        TabPage7.Refresh()
    End Sub

    Private Sub TabPage8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage8.Click
        TabPage8.Refresh()
    End Sub

    ''' <summary>
    ''' This is the last of sixteen handlers, one click and one text-changed handler for each of
    ''' pages 1 to 8.
    ''' </summary>
    Private Sub TabPage8_Textchanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage8.TextChanged
        TabPage8.Refresh()
    End Sub

    ''' <summary>
    ''' Walks the control tree depth-first, so every TextBox nested at any depth below myControlIN
    ''' gets the handler, but myControlIN itself is never checked. Calling it twice on the same tree
    ''' attaches the handler twice, and each change would then raise two message boxes.
    ''' </summary>
    Private Sub UpdateControls(ByVal myControlIN As Control)
        For Each ctrl As Control In myControlIN.Controls
            UpdateControls(ctrl)
            If TypeOf (ctrl) Is TextBox Then
                AddHandler ctrl.TextChanged, AddressOf TextBox_TextChanged
            End If
        Next
    End Sub

    Private Sub TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The cast holds because UpdateControls attaches this handler only to TextBox instances.
        ' It fires on changes made in code too, so hooked boxes that the timer fills would show a
        ' box on every tick.
        MsgBox("text changed in " & CType(sender, TextBox).Name)
    End Sub

    Private Sub ListBox1_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.VisibleChanged

    End Sub
End Class
