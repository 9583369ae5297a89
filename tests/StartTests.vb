Public Class StartTests

    <Fact>
    Sub TheStartRefusesTheShippedDataAndShowsTheRegistrationDialog()
        Dim menu As New valraNo
        Dim dialogs As List(Of Form) = Nothing
        ' Run as the program runs its main form, on a thread of its own, so that the quit message
        ' of Application.Exit goes to this loop and not to the other tests' dialogs.
        Dim start As New Threading.Thread(Sub()
                                              dialogs = WithDialogs(Sub()
                                                                        Try
                                                                            Application.Run(menu)
                                                                        Catch ex As ObjectDisposedException
                                                                            ' Application.Exit after the dialog has closed the menu.
                                                                        End Try
                                                                    End Sub)
                                          End Sub)
        start.Start()
        start.Join()
        Assert.IsType(Of frmRegistracija)(Assert.Single(dialogs))
        Assert.True(menu.IsDisposed)
    End Sub

    <Fact>
    Sub HelpShowsItsTextAndZatvoriClosesIt()
        Dim help = Open(Of frmHelp)()
        Assert.StartsWith("Poštovani korisniče", Ctl(Of TextBox)(help, "txtHelp").Text)
        Click(help, "btnZatvori")
        Assert.False(help.Visible)
    End Sub

End Class
