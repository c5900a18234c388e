''' <summary>
''' Shows ZenvaVex's About dialog as a calling program does: each Name=value argument sets the
''' frmAbout property of that name.
''' </summary>
Module Program

    Sub Main(ByVal args As String())
        Using about As New ZenvaVex.frmAbout()
            For Each arg As String In args
                Dim parts As String() = arg.Split({"="c}, 2)
                CallByName(about, parts(0), CallType.Set, parts(1))
            Next
            about.ShowDialog()
        End Using
    End Sub

End Module
