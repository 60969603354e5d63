' Each test registers its own time-sync service and one other, and removes them again.
' Mono's registry gives key names back in lower case, so the test services are named so.
Public Class FormTests
    Implements IDisposable

    ''' <summary>
    ''' These tests drive frmSvcConfig against the live registry key
    ''' HKEY_LOCAL_MACHINE\SOFTWARE\BrimeVan. The constructor seeds the time-sync subkey with three
    ''' values and creates an empty second subkey, and Dispose deletes both trees. Services is
    ''' shared by every step of a test and is closed only at the end. OpenForm selects a service in
    ''' the drop list, and Finish clicks the form's button while a timer closes any message box that
    ''' opens. Saved reads the stored values back.
    ''' </summary>
    Private Const TimeSync As String = "test local time sync"
    Private Const Other As String = "test other service"
    ''' <summary>
    ''' CreateSubKey opens the key writable, which the constructor and Dispose need in order to add
    ''' and delete subkeys.
    ''' </summary>
    Private ReadOnly Services As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\BrimeVan")

    Public Sub New()
        Using key = Services.CreateSubKey(TimeSync)
            key.SetValue("txt01", "eng22")
            key.SetValue("txt02", "5")
            key.SetValue("txt03", "1RAAJ-39")
        End Using
        ' The subkey is given no values, so the test at the end of the file can expect a
        ' ValueCount of zero after Finish.
        Services.CreateSubKey(Other).Close()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Services.DeleteSubKeyTree(TimeSync)
        Services.DeleteSubKeyTree(Other)
        Services.Close()
    End Sub

    Private Function Saved(ByVal strName As String) As String
        ' A fresh handle is opened on each call, so it reads whatever the form wrote through its
        ' own key.
        Return Services.OpenSubKey(TimeSync).GetValue(strName)
    End Function

    Private Function OpenForm(ByVal strService As String) As frmSvcConfig
        Dim f As New frmSvcConfig
        f.Show()
        ' The name must match an item that FillDropList loaded; the later tests rely on this
        ' selection filling and enabling the boxes.
        f.cboInstalled.SelectedItem = strService
        Return f
    End Function

    ' Presses Finish and closes the message box that it shows; returns the box's title, or Nothing.
    Private Function Finish(ByVal f As frmSvcConfig) As String
        Dim strTitle As String = Nothing
        ' The timer ticks on the UI thread, which only happens while the message box's modal loop
        ' is pumping. If no box opens, the timer is disposed before it ticks, and strTitle stays
        ' Nothing.
        Using t As New Timer With {.Interval = 300}
            AddHandler t.Tick, Sub()
                                   For Each box As Form In Application.OpenForms
                                       If TypeOf box IsNot frmSvcConfig Then
                                           strTitle = box.Text
                                           box.Close()
                                           Exit For
                                       End If
                                   Next
                               End Sub
            t.Start()
            f.btnFinish.PerformClick()
        End Using
        Return strTitle
    End Function

    <Fact>
    Public Sub WindowOpensThroughTheProgramsStart()
        Dim f As frmSvcConfig = Nothing
        ' Invoke runs the program's entry point and blocks in its message loop. The tick stops the
        ' timer, captures the first open form, and ends that loop with ExitThread so that Invoke
        ' returns.
        Using t As New Timer With {.Interval = 500}
            AddHandler t.Tick, Sub()
                                   t.Stop()
                                   f = Application.OpenForms(0)
                                   Application.ExitThread()
                               End Sub
            t.Start()
            GetType(frmSvcConfig).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        End Using
        Try
            Assert.Equal("BrimeVan Service Configuration Tool", f.Text)
            Assert.True(f.CustomPanel5.Visible And f.CustomPanel6.Visible)
            Assert.NotNull(f.Icon)
            Assert.NotNull(f.btnFinish.BackgroundImage)
            Assert.NotNull(f.btnCancel.BackgroundImage)
            Assert.NotNull(f.btnLicCodes.Image)
            ' Until a service is chosen, all four boxes are disabled and every label shows "-".
            For Each box In {f.txt01, f.txt02, f.txt03, f.txt04}
                Assert.False(box.Enabled)
            Next
            For Each lbl In {f.lbl01, f.lbl02, f.lbl03, f.lbl04}
                Assert.Equal("-", lbl.Text)
                Assert.False(lbl.Enabled)
            Next
            Assert.Contains(TimeSync, f.cboInstalled.Items.Cast(Of String))
            Assert.Contains(Other, f.cboInstalled.Items.Cast(Of String))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ChoosingTheTimeSyncServiceShowsItsSettings()
        Dim f = OpenForm(TimeSync)
        Assert.Equal("Time Interval (Minutes between updates)", f.lbl02.Text)
        Assert.True(f.txt01.Enabled And f.txt02.Enabled And f.txt03.Enabled)
        Assert.Equal({"eng22", "5", "1RAAJ-39"}, {f.txt01.Text, f.txt02.Text, f.txt03.Text})
        f.Close()
    End Sub

    <Fact>
    Public Sub FinishSavesTheSettingsAndCloses()
        Dim f = OpenForm(TimeSync)
        f.txt01.Text = "eng23"
        ' A fraction at or above one is accepted, unlike the values rejected by the theory below.
        f.txt02.Text = "1.5"
        Assert.Null(Finish(f))
        Assert.True(f.IsDisposed)
        Assert.Equal("eng23", Saved("txt01"))
        Assert.Equal("1.5", Saved("txt02"))
    End Sub

    <Theory>
    <InlineData("0.5")>
    <InlineData("abc")>
    Public Sub FinishRejectsAnIntervalBelowOneOrNoNumber(ByVal strInterval As String)
        Dim f = OpenForm(TimeSync)
        f.txt02.Text = strInterval
        Assert.Equal("Entry Error...", Finish(f))
        Assert.False(f.IsDisposed)
        ' The value still reads "5", which shows that a rejected entry writes nothing.
        Assert.Equal("5", Saved("txt02"))
        f.Close()
    End Sub

    <Fact>
    Public Sub FinishOnAnotherServiceSavesNothingAndStaysOpen()
        Dim f = OpenForm(Other)
        Assert.Null(Finish(f))
        Assert.False(f.IsDisposed)
        Assert.Equal(0, Services.OpenSubKey(Other).ValueCount)
        f.Close()
    End Sub

    <Fact>
    Public Sub GetLicenseCodesOpensTheShopPage()
        Dim strRecord = IO.Path.GetTempFileName()
        ' The path to the browser stub is relative to the test's working directory. BROWSER_RECORD
        ' names the file where the URL should appear.
        Environment.SetEnvironmentVariable("BROWSER", IO.Path.GetFullPath("../../../../stubs/browser"))
        Environment.SetEnvironmentVariable("BROWSER_RECORD", strRecord)
        Dim f = OpenForm(Other)
        f.btnLicCodes.PerformClick()
        f.Close()
        ' The test polls for up to 50 × 200 ms, or 10 s, because the browser runs as a separate
        ' process.
        For i = 1 To 50
            If IO.File.ReadAllText(strRecord) <> "" Then Exit For
            Threading.Thread.Sleep(200)
        Next
        Assert.Equal("http://www.shop.example", IO.File.ReadAllText(strRecord).Trim())
    End Sub

    <Fact>
    Public Sub CancelEndsTheProgram()
        Dim f As New frmSvcConfig
        f.Show()
        ' The button's centre is measured on an in-process copy of the form, in its parent's
        ' coordinates, and then used to click the same spot in the launched program.
        Dim x = f.btnCancel.Left + f.btnCancel.Width \ 2, y = f.btnCancel.Top + f.btnCancel.Height \ 2
        f.Close()
        Using program = Process.Start("mono", """" & GetType(frmSvcConfig).Assembly.Location & """")
            Try
                ' xdotool waits for a window with the form's title, pauses, and clicks. If the
                ' program has not exited within 15 s, Finally kills it.
                Process.Start("xdotool", $"search --sync --name ""{f.Text}"" sleep 2 mousemove --window %1 {x} {y} click 1").WaitForExit()
                Assert.True(program.WaitForExit(15000))
            Finally
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub
End Class
