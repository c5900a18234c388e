''' <summary>
''' About dialog; the caller sets the write-only properties before showing it, and each link opens
''' the text it displays, except the version link, which opens the VersionLink address.
''' </summary>
Public NotInheritable Class frmAbout

    ''' <summary>
    ''' Target address for the version link. It starts as Nothing, and only the VersionLink setter
    ''' assigns it, so it holds whatever that setter last stored.
    ''' </summary>
    Private m_strVersionLink As String

    ''' <summary>
    ''' Fires once when the form is first loaded, after the caller has had the chance to set the
    ''' write-only properties.
    ''' </summary>
    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Replaces any caption the form had with a fixed title each time the form loads, so
        ' callers cannot change the title through this class.
        Me.Text = "バージョン情報"
    End Sub

    Private Sub lnkWeblog_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkWeblog.LinkClicked
        ' Process.Start passes the label text to the shell, which opens it with the system's
        ' associated handler. The Weblog value must therefore be a complete address the shell can
        ' resolve.
        Process.Start(lnkWeblog.Text)
    End Sub

    Private Sub lnkMail_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkMail.LinkClicked
        ' The mailto: scheme is added here, so Mail should be set to the bare address only. The
        ' shell then opens the default mail client with that address as recipient.
        Process.Start("mailto:" & lnkMail.Text)
    End Sub

    Private Sub lnkSoftDiary_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSoftDiary.LinkClicked
        ' No property of this class writes lnkSoftDiary.Text, so the target is whatever text the
        ' label holds when it is clicked.
        Process.Start(lnkSoftDiary.Text)
    End Sub

    Private Sub lnkSupport_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSupport.LinkClicked
        ' Opens the text shown on the label, which comes from the Support setter.
        Process.Start(lnkSupport.Text)
    End Sub

    Private Sub lnkVersion_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkVersion.LinkClicked
        ' Uses the stored field rather than lnkVersion.Text, so the version string shown and the
        ' address opened are independent. Setting Version changes only the label, and setting
        ' VersionLink changes only the target.
        Process.Start(m_strVersionLink)
    End Sub

    Private Sub cmdQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdQuit.Click
        ' Closing the form ends the dialog; when the form is shown modally, control returns to the
        ' caller here.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Every setter below calls Trim on its value, so callers must pass a string that is not
    ''' Nothing; calling Trim on Nothing raises NullReferenceException.
    ''' </summary>
    Public WriteOnly Property ProgramName() As String
        '********************************************************************************
        '* プロパティ名  ： ProgramName                                                  *
        '* 機能          ： プログラム名                                                 *
        '* 返り値        ： なし                                                         *
        '* 機能説明      ： プログラム名                                                 *
        '* 備考          ： なし                                                         *
        '* 修正履歴      ： H22.03.13 新規作成                                           *
        '********************************************************************************
        Set(ByVal Value As String)

            ' Trim strips leading and trailing white space, so "  Tool  " is displayed as "Tool".
            lblProgramName.Text = Value.Trim()

        End Set
    End Property

    ''' <summary>
    ''' Sets only the visible text of the version link, not where the link leads.
    ''' </summary>
    Public WriteOnly Property Version() As String
        '********************************************************************************
        '* プロパティ名  ： Version                                                      *
        '* 機能          ： バージョン情報                                               *
        '* 返り値        ： なし                                                         *
        '* 機能説明      ： バージョン情報                                               *
        '* 備考          ： なし                                                         *
        '* 修正履歴      ： H22.03.13 新規作成                                           *
        '********************************************************************************
        Set(ByVal Value As String)

            ' The click handler for this label never reads this text, so it is purely for display.
            lnkVersion.Text = Value.Trim()

        End Set
    End Property

    ''' <summary>
    ''' Supplies the address opened by the version link, which may differ from the version text
    ''' shown.
    ''' </summary>
    Public WriteOnly Property VersionLink() As String
        '********************************************************************************
        '* プロパティ名  ： VersionLink                                                  *
        '* 機能          ： バージョン情報リンク                                                  *
        '* 返り値        ： なし                                                         *
        '* 機能説明      ： バージョン情報リンク                                                  *
        '* 備考          ： なし                                                         *
        '* 修正履歴      ： H22.03.13 新規作成                                           *
        '********************************************************************************
        Set(ByVal Value As String)
            ' Trimmed before being stored so that stray surrounding spaces are not passed to
            ' Process.Start.
            m_strVersionLink = Value.Trim()

        End Set
    End Property

    ''' <summary>
    ''' Shown as plain label text; it has no click behaviour.
    ''' </summary>
    Public WriteOnly Property Copyright() As String
        '********************************************************************************
        '* プロパティ名  ： Copyright                                                    *
        '* 機能          ： 著作権情報                                                   *
        '* 返り値        ： なし                                                         *
        '* 機能説明      ： 著作権情報                                                   *
        '* 備考          ： なし                                                         *
        '* 修正履歴      ： H22.03.13 新規作成                                           *
        '********************************************************************************
        Set(ByVal Value As String)

            ' Trimmed the same way as the other properties, for consistent display.
            lblCopyRight.Text = Value.Trim()

        End Set
    End Property

    ''' <summary>
    ''' The trimmed value becomes both the label text and the address opened on click.
    ''' </summary>
    Public WriteOnly Property Support() As String
        '********************************************************************************
        '* プロパティ名  ： Support                                                      *
        '* 機能          ： サポートURL                                                  *
        '* 返り値        ： なし                                                         *
        '* 機能説明      ： サポートURL                                                  *
        '* 備考          ： なし                                                         *
        '* 修正履歴      ： H22.03.13 新規作成                                           *
        '********************************************************************************
        Set(ByVal Value As String)

            ' Because the support link opens its own text, this value must be a complete address.
            lnkSupport.Text = Value.Trim()

        End Set
    End Property

    ''' <summary>
    ''' Takes a bare address; the click handler adds the mailto: prefix.
    ''' </summary>
    Public WriteOnly Property Mail() As String
        '********************************************************************************
        '* プロパティ名  ： Mail                                                         *
        '* 機能          ： メールアドレス                                               *
        '* 返り値        ： なし                                                         *
        '* 機能説明      ： メールアドレス                                               *
        '* 備考          ： なし                                                         *
        '* 修正履歴      ： H22.03.13 新規作成                                           *
        '********************************************************************************
        Set(ByVal Value As String)

            ' Only the address is stored here; mailto: is prepended when the link is clicked.
            lnkMail.Text = Value.Trim()

        End Set
    End Property

    ''' <summary>
    ''' The trimmed value is both displayed and opened, like Support.
    ''' </summary>
    Public WriteOnly Property Weblog() As String
        '********************************************************************************
        '* プロパティ名  ： Weblog                                                       *
        '* 機能          ： Weblog                                                       *
        '* 返り値        ： なし                                                         *
        '* 機能説明      ： Weblog                                                       *
        '* 備考          ： なし                                                         *
        '* 修正履歴      ： H22.03.13 新規作成                                           *
        '********************************************************************************
        Set(ByVal Value As String)

            ' Trimming here means the shell receives the address without surrounding white space.
            lnkWeblog.Text = Value.Trim()

        End Set
    End Property

End Class
