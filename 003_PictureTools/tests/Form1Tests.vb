Imports Xunit

Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each Fact, so each test gets its own main
    ''' window.
    ''' </summary>
    Private ReadOnly form As New PictureTools.Form1()

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closes every open form, including the windows the buttons open. ToList copies the list
        ' first, because closing a form removes it from OpenForms during the loop.
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
    End Sub

    Private Function Opened(Of T As Form)() As T
        ' SingleOrDefault gives Nothing when no window of that type is open, so such a test fails
        ' at .Visible. It throws when two such windows are open.
        Return Application.OpenForms.OfType(Of T)().SingleOrDefault()
    End Function

    <Fact>
    Public Sub BasicEditingToolsOpensTheEditor()
        form.GlassButton1.PerformClick()
        Assert.True(Opened(Of PictureTools.frmBasic)().Visible)
    End Sub

    <Fact>
    Public Sub EffectsOpensOtherFunctions()
        form.GlassButton2.PerformClick()
        Assert.True(Opened(Of PictureTools.OtherFunctions)().Visible)
    End Sub

    <Fact>
    Public Sub VignetteStartsVignettesFromTheWorkingFolder()
        Assert.True(IO.File.Exists("Vignettes.exe"))
        form.GlassButton4.PerformClick()
        ' Finds the started program by reading each process's command line under /proc, which
        ' exists on Linux. The Kill afterwards stops it from outliving the test.
        Dim started = Process.GetProcesses().Where(Function(p) IO.File.Exists("/proc/" & p.Id & "/cmdline") AndAlso IO.File.ReadAllText("/proc/" & p.Id & "/cmdline").Contains("Vignettes.exe")).ToList()
        Assert.NotEmpty(started)
        started.ForEach(Sub(p) p.Kill())
    End Sub

    <Fact>
    Public Sub RedEyeRemovalOpensItsWindow()
        form.GlassButton5.PerformClick()
        Dim redeye = Opened(Of PictureTools.howto_redeye_reduction.Form1)()
        Assert.True(redeye.Visible)
        Assert.False(redeye.ShowInTaskbar)
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        form.GlassButton3.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
