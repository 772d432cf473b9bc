Imports System.IO
Imports BannerVer1._0
Imports Xunit

' One test for each job, through the form as the program creates it.
Public Class BannerDashboardTests
    Implements IDisposable

    ''' <summary>
    ''' A single form is created per test class instance, and xUnit builds a new instance for each
    ''' test, so every test starts from the form's defaults.
    ''' </summary>
    Private ReadOnly form As New bannerdashboard()
    ''' <summary>
    ''' A random name under the temp folder gives each test its own empty output folder, which
    ''' Dispose removes with everything written into it.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        Directory.CreateDirectory(folder)
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>
    ''' Looks only among the form's top-level controls, by control name.
    ''' </summary>
    Private Function Field(name As String) As Control
        Return form.Controls(name)
    End Function

    ''' <summary>
    ''' Points "floc" at the test folder, then reads the arguments as name/value pairs, so an odd
    ''' count runs past the end of the array.
    ''' </summary>
    Private Sub Type(ParamArray pairs As String())
        Field("floc").Text = folder
        For i As Integer = 0 To pairs.Length - 1 Step 2
            Field(pairs(i)).Text = pairs(i + 1)
        Next
    End Sub

    ' Reads a page back, checking that it was written under exactly this name.
    Private Function Page(name As String) As String
        ' GetFiles on a full folder path returns full paths, so this matches only a file with
        ' exactly this name and case.
        Assert.Contains(Path.Combine(folder, name), Directory.GetFiles(folder))
        Return File.ReadAllText(Path.Combine(folder, name))
    End Function

    <Fact>
    Public Sub OpenStartsTheDashboardWithItsDefaults()
        ' Passes only when this form's class declares the assembly's entry point.
        Assert.Same(GetType(bannerdashboard), GetType(bannerdashboard).Assembly.EntryPoint.DeclaringType)
        Assert.Equal("Banner Dashboard", form.Text)
        Assert.Equal("Have a wonderful day!", Field("bnote").Text)
        Assert.Equal("banner", Field("obanner").Text)
        Assert.Equal("bannerdesk", Field("dbanner").Text)
        Assert.Equal("30", Field("obrate").Text)
        Assert.Equal("30", Field("wbrate").Text)
    End Sub

    <Fact>
    Public Sub SubmitWritesBothBannersAndShowsTheLauncherLinks()
        Type("bnote", "Staff meeting at 3", "imlink", "im:team", "fcolor", "Yellow", "fsize", "48",
             "ftype", "Arial", "fspeed", "7", "bgcolor", "Navy", "limage", "lead.png", "timage", "trail.png",
             "obanner", "ohead", "dbanner", "desk")
        CType(Field("Button1"), Button).PerformClick()

        Dim overhead As String = Page("ohead.html")
        ' The overhead banner uses the typed size of 48px.
        Assert.Contains("scrollamount='7' BGCOLOR='Navy'><h1 style='font-size:48px;color:Yellow;font-family:Arial;'>", overhead)
        Assert.Contains("<img src='lead.png' style='width:100px;height:100px;' > Staff meeting at 3 <img src='trail.png'", overhead)
        Dim desktop As String = Page("desk.html")
        ' The desktop banner keeps 30px whatever "fsize" holds, but shares the colour, font and
        ' speed.
        Assert.Contains("scrollamount='7' BGCOLOR='Navy'><h1 style='font-size:30px;color:Yellow;font-family:Arial;'>", desktop)
        Assert.Contains("<a href=im:team> Staff meeting at 3</a>", desktop)
        ' The desktop banner drops the images and instead wraps the note in a link to "imlink".
        Assert.DoesNotContain("lead.png", desktop)
        ' Each launcher path is the folder, a backslash, the banner name and "button.html".
        Assert.Equal(folder & "\oheadbutton.html", Field("Copybanlink").Text)
        Assert.Equal(folder & "\deskbutton.html", Field("copywslink").Text)
    End Sub

    <Fact>
    Public Sub OverHeadDisplayWritesTheOverheadLauncher()
        ' The two rates differ so the launcher shows which one it reads: 45 here for the overhead
        ' banner.
        Type("obanner", "ohead", "obrate", "45", "wbrate", "15")
        CType(Field("Button2"), Button).PerformClick()

        Dim launcher As String = Page("oheadbutton.html")
        Assert.Contains("<meta http-equiv= ""refresh""  content=45 />", launcher)
        Assert.Contains("""ohead.html"",'popUpWindow','height=300,width=2000,", launcher)
    End Sub

    <Fact>
    Public Sub WorkstationDisplayWritesTheDesktopLauncher()
        ' Here the desktop launcher must take 15 from "wbrate", not 45.
        Type("dbanner", "desk", "obrate", "45", "wbrate", "15")
        CType(Field("Button3"), Button).PerformClick()

        Dim launcher As String = Page("deskbutton.html")
        Assert.Contains("<meta http-equiv= ""refresh""  content=15 />", launcher)
        Assert.Contains("""desk.html"",'popUpWindow','height=25,width=300,", launcher)
    End Sub
End Class
