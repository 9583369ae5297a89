Public Class StartTests

    <Fact>
    Sub TheStartRefusesTheShippedDataShowsTheRegistrationDialogAndEndsQuietly()
        Dim dialogs As List(Of Form) = Nothing
        Dim failure As Exception = Nothing
        ' Started from another folder, the program works in its own, where its pictures are.
        IO.Directory.SetCurrentDirectory(IO.Path.GetTempPath())
        ' Run as the program starts, on a thread of its own, so that the quit message of
        ' Application.Exit goes to this loop and not to the other tests' dialogs.
        Dim start As New Threading.Thread(Sub()
                                              Try
                                                  dialogs = WithDialogs(Sub() Call New My.MyApplication().Run(New String() {}))
                                              Catch ex As Exception
                                                  failure = ex
                                              End Try
                                          End Sub)
        start.Start()
        start.Join()
        Assert.Null(failure)
        Assert.IsType(Of frmRegistracija)(Assert.Single(dialogs))
        Assert.Equal(Application.StartupPath, IO.Directory.GetCurrentDirectory())
    End Sub

    <Fact>
    Sub HelpShowsItsTextAndZatvoriClosesIt()
        Dim help = Open(Of frmHelp)()
        Assert.StartsWith("Poštovani korisniče", Ctl(Of TextBox)(help, "txtHelp").Text)
        Click(help, "btnZatvori")
        Assert.False(help.Visible)
    End Sub

End Class
