Imports System.Windows.Forms
Imports Xunit
Imports ZenvaVex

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
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub APropertySetToNothingThrows()
        Using f As New frmAbout()
            Assert.Throws(Of NullReferenceException)(Sub() f.ProgramName = Nothing)
        End Using
    End Sub

End Class
