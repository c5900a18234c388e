Imports System.Windows.Forms
Imports Xunit
Imports ZenvaVex

''' <summary>
''' Exercises frmAbout through its public properties and its child controls, looked up by name. Each
''' test builds a form, sets properties, shows it and pumps pending messages with
''' Application.DoEvents before reading controls. The tests cover trimming of the shown values, the
''' form's fixed title, the OK button, a property set to Nothing, and the address each link opens.
''' The link test changes process-wide state, PATH and XDG_OPEN_LOG, and does not restore it.
''' </summary>
Public Class frmAboutTests

    <Fact>
    Public Sub ShowsTheCallersDetailsTrimmedUnderItsOwnTitle()
        Using f As New frmAbout()
            f.ProgramName = " Demo "
            f.Version = " 2.1.0 "
            f.Copyright = " Demo Soft 2026 "
            f.Support = " http://support.test "
            f.Mail = " help@mail.test "
            f.Weblog = " http://weblog.test "
            ' Set only to show that the form's own title replaces the caller's once the form is
            ' shown.
            f.Text = "Caller's title"
            f.Show()
            Application.DoEvents()
            Assert.Equal("Demo", f.Controls("lblProgramName").Text)
            Assert.Equal("2.1.0", f.Controls("lnkVersion").Text)
            Assert.Equal("Demo Soft 2026", f.Controls("lblCopyRight").Text)
            Assert.Equal("http://support.test", f.Controls("lnkSupport").Text)
            Assert.Equal("help@mail.test", f.Controls("lnkMail").Text)
            Assert.Equal("http://weblog.test", f.Controls("lnkWeblog").Text)
            Assert.Equal("バージョン情報", f.Text)
        End Using
    End Sub

    <Fact>
    Public Sub OkClosesTheShownDialog()
        Dim f As New frmAbout()
        f.Show()
        Application.DoEvents()
        CType(f.Controls("cmdQuit"), Button).PerformClick()
        Assert.False(f.Visible)
        ' A shown non-modal form is disposed when it closes, so this test needs no Using block.
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub APropertySetToNothingThrows()
        Using f As New frmAbout()
            Assert.Throws(Of NullReferenceException)(Sub() f.ProgramName = Nothing)
        End Using
    End Sub

    <Fact>
    Public Sub EachLinkOpensItsAddress()
        Dim log As String = IO.Path.GetTempFileName()
        Dim stubs As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs"))
        ' The stubs directory goes first on PATH so that its xdg-open is found before any system
        ' copy. It sits four levels above the test output directory.
        Environment.SetEnvironmentVariable("PATH", stubs & IO.Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        Environment.SetEnvironmentVariable("XDG_OPEN_LOG", log)
        Dim onLinkClicked = GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Using f As New frmAbout()
            f.Version = " 2.1.0 "
            f.VersionLink = " http://version.test "
            f.Support = " http://support.test "
            f.Mail = " help@mail.test "
            f.Weblog = " http://weblog.test "
            Dim clicked As Integer = 0
            For Each name As String In {"lnkVersion", "lnkSupport", "lnkMail", "lnkWeblog", "lnkSoftDiary"}
                Dim link As LinkLabel = CType(f.Controls(name), LinkLabel)
                ' OnLinkClicked is protected, so reflection is used to raise LinkClicked as a
                ' click on the first link would.
                onLinkClicked.Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
                clicked += 1
                ' xdg-open runs on its own; wait for its line so the lines keep the clicks' order.
                Dim waited As Stopwatch = Stopwatch.StartNew()
                Do While IO.File.ReadAllLines(log).Length < clicked AndAlso waited.Elapsed.TotalSeconds < 10
                    Threading.Thread.Sleep(20)
                Loop
            Next
        End Using
        ' lnkSoftDiary was never set, yet it opens a fixed address, and the mail link gains a
        ' mailto: prefix.
        Assert.Equal({"http://version.test", "http://support.test", "mailto:help@mail.test", "http://weblog.test", "http://diary.example/blog.html"}, IO.File.ReadAllLines(log))
    End Sub

End Class
