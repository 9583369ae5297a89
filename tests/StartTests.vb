Public Class StartTests

    <Fact>
    Sub TheStartRefusesTheShippedDataAndShowsTheRegistrationDialog()
        Dim menu As New valraNo
        Dim dialogs = WithDialogs(Sub()
                                      Try
                                          menu.Show()
                                      Catch ex As ObjectDisposedException
                                          ' Application.Exit after the dialog has closed the menu.
                                      End Try
                                  End Sub)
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
