<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A desktop's Linux root, written to a temp folder that HEATMON_ROOT points at: an Intel CPU with
''' four cores and eight threads, a coretemp package with two cores, and the DMI and OS files.
''' </summary>
Friend Class TestMachine
    Public ReadOnly Root As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        Environment.SetEnvironmentVariable("HEATMON_ROOT", Root)
        Write("proc/cpuinfo", String.Concat(Enumerable.Range(0, 8).Select(Function(i) $"processor{vbTab}: {i}" & vbLf &
            "vendor_id" & vbTab & ": GenuineIntel" & vbLf & "cpu family" & vbTab & ": 6" & vbLf &
            "model name" & vbTab & ": Test CPU @ 3.00GHz" & vbLf & "cpu MHz" & vbTab & vbTab & ": 2999.6" & vbLf &
            "physical id" & vbTab & ": 0" & vbLf & "cpu cores" & vbTab & ": 4" & vbLf & vbLf)))
        Write("sys/class/dmi/id/product_name", "Test Desktop")
        Write("sys/class/dmi/id/sys_vendor", "Test Vendor")
        Write("sys/class/dmi/id/board_version", "Base Board Version")
        Write("sys/class/dmi/id/bios_version", "1.23")
        Write("etc/os-release", "NAME=""Test OS""" & vbLf & "PRETTY_NAME=""Test OS 12""" & vbLf)
        Write("sys/class/hwmon/hwmon0/name", "coretemp")
        Write("sys/class/hwmon/hwmon0/temp1_label", "Package id 0")
        Write("sys/class/hwmon/hwmon0/temp1_input", "52000")
        Write("sys/class/hwmon/hwmon0/temp2_label", "Core 0")
        Write("sys/class/hwmon/hwmon0/temp2_input", "45500")
        Write("sys/class/hwmon/hwmon0/temp3_label", "Core 1")
        Write("sys/class/hwmon/hwmon0/temp3_input", "47000")
    End Sub

    Public Sub Write(file As String, text As String)
        Dim full As String = Path.Combine(Root, file)
        Directory.CreateDirectory(Path.GetDirectoryName(full))
        IO.File.WriteAllText(full, text & vbLf)
    End Sub
End Class

''' <summary>
''' Drives the forms as a user would, pumping their messages on the test's thread.
''' </summary>
Friend Module Ui
    Public Sub WaitFor(condition As Func(Of Boolean))
        Dim deadline As Date = Date.Now.AddSeconds(10)
        While Not condition()
            Assert.True(Date.Now < deadline, "timed out")
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>
    ''' Calls a protected On... method, so the control raises the event as a user's action would.
    ''' </summary>
    Public Sub Raise(target As Object, onEvent As String, e As EventArgs)
        target.GetType().GetMethod(onEvent, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, {e})
    End Sub

    Public Sub Click(link As LinkLabel)
        Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
    End Sub

    ''' <summary>
    ''' Runs act, and handles the first modal dialog or message box it opens; returns that
    ''' dialog's form, or Nothing when none opened.
    ''' </summary>
    Public Function OnModal(act As Action, handle As Action(Of Form)) As Form
        Dim dialog As Form = Nothing
        Using poll As New Timer With {.Interval = 100}
            AddHandler poll.Tick, Sub()
                                      dialog = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal)
                                      If dialog IsNot Nothing Then
                                          poll.Stop()
                                          handle(dialog)
                                      End If
                                  End Sub
            poll.Start()
            act()
        End Using
        Return dialog
    End Function

    ''' <summary>
    ''' Shows the default Form1 as the program does, and waits for its first reading.
    ''' </summary>
    Public Function StartForm1() As Form1
        Dim main As Form1 = My.Forms.Form1
        main.Show()
        WaitFor(Function() main.lbcore1.Text <> "<None>")
        Return main
    End Function

    ''' <summary>
    ''' Closes Form1 and waits for its poll thread to end, which would otherwise outlive the test.
    ''' </summary>
    Public Sub Shutdown(main As Form1)
        Dim poll As Threading.Thread = CType(Field(main, "_pollThread"), Threading.Thread)
        If Not main.IsDisposed Then main.Close()
        WaitFor(Function() poll Is Nothing OrElse Not poll.IsAlive)
    End Sub

    Public Function Field(target As Object, name As String) As Object
        Return target.GetType().GetField(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(target)
    End Function
End Module
