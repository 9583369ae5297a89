' The handbook (frmPrirucnik) and the law text: each chapter is opened from the handbook's menu.
Public Class HandbookTests

    ' Opens a chapter from frmPrirucnik and hands the chapter's dialog to check.
    Private Shared Sub Chapter(ByVal button As String, ByVal check As Action(Of Form))
        Dim menu = Open(Of frmPrirucnik)()
        Try
            ' The click must open exactly one modal dialog, the chapter. check runs while that
            ' dialog is open, and WithDialogs closes it afterwards.
            Assert.Single(WithDialogs(Sub() Click(menu, button), check))
        Finally
            menu.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Each row pairs a menu button with the query its browser runs and the text box and column it
    ''' shows, so the expected sequence comes from the database itself.
    ''' </summary>
    <Theory>
    <InlineData("btnZOpasnost", "SELECT * FROM ZNAKOVI WHERE kat_zna = 1", "txtZnak", "naziv")>
    <InlineData("btnZZabrane", "SELECT * FROM ZNAKOVI WHERE kat_zna = 2", "txtZnak", "naziv")>
    <InlineData("btnZObavesti", "SELECT * FROM ZNAKOVI WHERE kat_zna = 3", "txtZnak", "naziv")>
    <InlineData("btnZDopunske", "SELECT * FROM ZNAKOVI WHERE kat_zna = 4", "txtZnak", "naziv")>
    <InlineData("btnPolicajac", "SELECT * FROM OZNAKE WHERE grp_pit = 1", "txtPitanje", "pitanje")>
    <InlineData("btnKolovoz", "SELECT * FROM OZNAKE WHERE grp_pit IN (2, 4, 6)", "txtPitanje", "pitanje")>
    <InlineData("btnOprema", "SELECT * FROM OZNAKE WHERE grp_pit IN (3, 9)", "txtPitanje", "pitanje")>
    <InlineData("btnZSvetlosni", "SELECT * FROM OZNAKE WHERE grp_pit = 5", "txtPitanje", "pitanje")>
    Sub ABrowserWalksJustItsOwnRowsAndStopsAtTheEnds(ByVal button As String, ByVal sql As String, ByVal box As String, ByVal column As String)
        Dim expected = DatabaseTests.Query(sql).Rows.Cast(Of DataRow)().Select(Function(r) r(column).ToString()).ToList()
        ' With fewer than two rows, moving forward could not be told apart from staying put.
        Assert.True(expected.Count >= 2)
        Chapter(button, Sub(f)
                            Dim shown As New List(Of String)
                            shown.Add(Ctl(Of TextBox)(f, box).Text)
                            ' There are expected.Count clicks of Next, starting from row 0. With 3
                            ' rows the box shows rows 0, 1, 2 and then 2 again, so shown ends with
                            ' 4 entries.
                            For i = 1 To expected.Count
                                Click(f, "btnNext")
                                shown.Add(Ctl(Of TextBox)(f, box).Text)
                            Next
                            ' The last Next stays on the last row.
                            Assert.Equal(expected.Concat({expected.Last()}), shown)
                            ' Starting from the last row, the same number of Prev clicks is one
                            ' more than needed to reach row 0, which checks that btnPrev stops
                            ' there.
                            For i = 1 To expected.Count
                                Click(f, "btnPrev")
                            Next
                            Assert.Equal(expected(0), Ctl(Of TextBox)(f, box).Text)
                            ' The image is set only when prikazisliku found the picture file under
                            ' "slike/" in the current directory.
                            Assert.NotNull(Ctl(Of PictureBox)(f, "picZnak").Image)
                        End Sub)
    End Sub

    <Fact>
    Sub ASignBrowserWithoutItsDataSaysSo()
        Dim menu = Open(Of frmPrirucnik)()
        Try
            ' With L.mdb moved away, the browser's load fails. Its error box, titled "plavo L",
            ' must be among the dialogs that the click opens.
            WithoutTheDatabase(Sub() Assert.Contains(WithDialogs(Sub() Click(menu, "btnZObavesti")), Function(d) d.Text = "plavo L"))
        Finally
            menu.Close()
        End Try
    End Sub

    <Theory>
    <InlineData("btnPrva", "1", "txtPomoc")>
    <InlineData("btnUredjaji", "2", "txtUredjaj")>
    <InlineData("btnLekcije", "4", "txtLekcija")>
    Sub ALessonShowsItsGroupsText(ByVal button As String, ByVal group As String, ByVal box As String)
        ' The group is quoted as text, as IDgrupa is compared in frmPriUredjaj.
        Dim texts = DatabaseTests.Query("SELECT tekst FROM LEKCIJE WHERE IDgrupa = '" & group & "'").Rows
        ' The expected text is the last row's, because the lesson form writes each row read into
        ' the same box.
        Chapter(button, Sub(f) Assert.Equal(texts(texts.Count - 1)(0).ToString(), Ctl(Of TextBox)(f, box).Text))
    End Sub

    <Fact>
    Sub TheDocumentChaptersShowTheirDocuments()
        Chapter("btnPojmovi", Sub(f) Assert.StartsWith("Osnovni pojmovi", Ctl(Of RichTextBox)(f, "rtfBox").Text))
        ' This chapter's RichTextBox is checked only after its Button1 is clicked.
        Chapter("btnZakon", Sub(f)
                                Click(f, "Button1")
                                Assert.StartsWith("Nove kategorije", Ctl(Of RichTextBox)(f, "RTFBox").Text)
                            End Sub)
    End Sub

    <Fact>
    Sub PriorityRulesTurnToBravoOnlyWhenTheStepsAreClickedInOrder()
        Chapter("btnPravila", Sub(f)
                                  Dim result = Ctl(Of Label)(f, "lblRezultat")
                                  Dim steps = {"TrafficOfficerButton", "TrafficLightButton", "PriorityVehicleButton", "RoadSignsButton", "TramVehicleButton", "RightHandRuleButton"}
                                  ' Each step clicked before the one ahead of it does nothing.
                                  For Each name In steps.Skip(1).Reverse()
                                      Click(f, name)
                                      Assert.True(Ctl(Of Button)(f, name).Enabled)
                                  Next
                                  ' Clicked in order, each step disables its own button. "B R A V
                                  ' O" must appear only after the sixth step.
                                  For Each name In steps
                                      Assert.DoesNotContain("B R A V O", result.Text)
                                      Click(f, name)
                                      Assert.False(Ctl(Of Button)(f, name).Enabled)
                                  Next
                                  Assert.Contains("B R A V O", result.Text)
                              End Sub)
    End Sub

    <Fact>
    Sub TheLawSearchFindsTheFirstMatchThenTheNextAndSaysWhenThereIsNone()
        Dim law = Open(Of frmPriZakon2)()
        Try
            Dim box = Ctl(Of RichTextBox)(law, "rtfBox2")
            ' Positions are computed from the box's own text with an ordinal search, so the test
            ' does not depend on the document's content beyond "vozilom" occurring at least twice.
            Dim first = box.Text.IndexOf("vozilom", StringComparison.Ordinal)
            Ctl(Of TextBox)(law, "SearchText").Text = "vozilom"
            Click(law, "btnPretraga")
            Assert.Equal(first, box.SelectionStart)
            Click(law, "btnNext")
            ' btnNext must move the selection to the next match, found by searching from one past
            ' the first.
            Assert.Equal(box.Text.IndexOf("vozilom", first + 1, StringComparison.Ordinal), box.SelectionStart)

            Ctl(Of TextBox)(law, "SearchText").Text = "tramvaj"
            Dim message = WithDialogs(Sub() Click(law, "btnPretraga"))
            ' The search must find nothing for "tramvaj" and open exactly one dialog. Its
            ' msgbox_text field holds the message.
            Assert.Equal("Ne postoji traženo!", Field(Assert.Single(message), "msgbox_text"))
        Finally
            law.Close()
        End Try
    End Sub

End Class
