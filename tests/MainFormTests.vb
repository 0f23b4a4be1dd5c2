' The forms share Mono's file dialog state, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Pump
    ''' <summary>Pumps the form's messages until the condition holds or ten seconds pass.</summary>
    Public Function Until(ByVal condition As Func(Of Boolean)) As Boolean
        ' The deadline is fixed once, so the wait is capped at ten seconds however long each check
        ' takes.
        Dim deadline = DateTime.Now.AddSeconds(10)
        Do Until condition() OrElse DateTime.Now > deadline
            ' DoEvents runs the queued window messages on this thread, so the form's timers and
            ' handlers can act while the test waits, and the short sleep keeps the loop from
            ' spinning.
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
        ' The condition is checked once more, so a condition that turns true just as time runs out
        ' still counts as met.
        Return condition()
    End Function
End Module

Public Class StartAndPhotoTests
    <Fact>
    Public Sub StartShowsTheMainFormWithItsResourcesAndIgnoresSizesBeforeTheTimerTicks()
        Using form As New MainForm
            form.Show()
            Application.DoEvents()
            Assert.True(form.Visible)
            Assert.NotNull(form.Icon)
            Assert.NotNull(form.btnOpenPicture.Image)
            Assert.Equal("YouTube - SampleChannel", form.btnTaltaNia.Text)
            ' Changing a size right after Show, before TimerWait has ticked, must leave NumResult
            ' at 0 and the ratio name empty.
            form.Num1Custom.Value = 1920
            Assert.Equal(0D, form.NumResult.Value)
            Assert.Equal("", form.txtAspectRatio.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PhotoJobShowsTheSizeThenCalculatesAndNamesTheRatio()
        ' A fresh GUID name keeps this file from clashing with other files in the temp folder.
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".png")
        Using picture As New Bitmap(800, 600)
            picture.Save(path, Imaging.ImageFormat.Png)
        End Using
        Try
            Using form As New MainForm
                form.Show()
                ' The form fills txtResolution on its own, so the test pumps messages until that
                ' text appears before it clicks Calculate.
                form.pbMain.ImageLocation = path
                Assert.True(Pump.Until(Function() form.txtResolution.Text <> ""))
                form.btnCalculate.PerformClick()
                Assert.Equal("800x600", form.txtResolution.Text)
                Assert.NotEqual(0, form.txtResolution.Width)
                ' 800 divided by 600 is 1.3333, shown to three decimals, and it reduces to the
                ' name 4:3.
                Assert.Equal("1.333:1", form.txtAspect.Text)
                Assert.Equal("4:3", form.txtAspectRatio.Text)
            End Using
        Finally
            IO.File.Delete(path)
        End Try
    End Sub
End Class

''' <summary>One main form, shown once, whose TimerWait has ticked.</summary>
Public Class TickedForm
    Implements IDisposable
    Public ReadOnly Form As New MainForm

    Public Sub New()
        Form.Show()
        ' Waiting first for the timer to start and then for it to stop means one tick has
        ' finished; if it never starts, the second wait ends at once.
        Pump.Until(Function() Form.TimerWait.Enabled)
        Pump.Until(Function() Not Form.TimerWait.Enabled)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub
End Class

''' <summary>
''' The fixture gives both theory rows the same form, so the second row begins with the sizes the
''' first row left.
''' </summary>
Public Class SizeJobTests
    Implements IClassFixture(Of TickedForm)
    Private ReadOnly form As MainForm

    Public Sub New(ByVal fixture As TickedForm)
        form = fixture.Form
    End Sub

    <Theory>
    <InlineData("en-US", "1.778")>
    <InlineData("hr-HR", "1,778")>
    Public Sub SizeJobNamesTheRatioWhateverTheDecimalSeparatorAndClearsAnUnknownOne(ByVal culture As String, ByVal shown As String)
        Dim before = Thread.CurrentThread.CurrentCulture
        ' The culture is restored in Finally, so later tests don't inherit the comma separator.
        Thread.CurrentThread.CurrentCulture = New CultureInfo(culture)
        Try
            form.Num1Custom.Value = 1920
            form.Num2Custom.Value = 1080
            ' 1920 divided by 1080 is 1.7778, shown as 1.778, or 1,778 in hr-HR.
            Assert.Equal(shown, form.NumResult.Text)
            Assert.Equal("16:9", form.txtAspectRatio.Text)
            ' Equal sides give 1, which has no ratio name, so the name text is cleared.
            form.Num1Custom.Value = 1080
            Assert.Equal(1D, form.NumResult.Value)
            Assert.Equal("", form.txtAspectRatio.Text)
        Finally
            Thread.CurrentThread.CurrentCulture = before
        End Try
    End Sub
End Class

Public Class LinkTests
    <Fact>
    Public Sub StatusBarLinkOpensTheChannelInTheBrowser()
        ' Mono hands a URL to xdg-open; one on PATH that notes its argument stands in for the browser.
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())
        IO.Directory.CreateDirectory(folder)
        Dim opened = IO.Path.Combine(folder, "opened")
        ' The script writes its first argument into the file opened, and echo adds a newline that
        ' Trim removes later.
        IO.File.WriteAllText(IO.Path.Combine(folder, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" > " & opened & vbLf)
        Process.Start("chmod", "+x " & IO.Path.Combine(folder, "xdg-open")).WaitForExit()
        Dim path = Environment.GetEnvironmentVariable("PATH")
        ' Putting the folder first on PATH makes this script the xdg-open that is found.
        Environment.SetEnvironmentVariable("PATH", folder & ":" & path)
        Try
            Using form As New MainForm
                form.Show()
                form.btnTaltaNia.PerformClick()
                ' The opener runs as a separate process, so the test waits until the file has
                ' text.
                Assert.True(Pump.Until(Function() IO.File.Exists(opened) AndAlso IO.File.ReadAllText(opened) <> ""))
                Assert.Equal("http://www.youtube.com/user/SampleChannel/videos", IO.File.ReadAllText(opened).Trim())
            End Using
        Finally
            Environment.SetEnvironmentVariable("PATH", path)
            IO.Directory.Delete(folder, True)
        End Try
    End Sub
End Class
