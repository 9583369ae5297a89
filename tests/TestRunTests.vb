' Vežba, Test and Test 2010: a pick rebuilds Pitanja and its form runs the test.
Public Class TestRunTests

    ' Opens the menu form, clicks through the given buttons (each may open a dialog) and hands the
    ' last dialog, the test form, to check.
    Private Shared Sub RunTest(ByVal menuName As String, ByVal buttons As String, ByVal check As Action(Of Form))
        ' The menu type is looked up by name in the valraNo namespace of the program's assembly,
        ' so menuName must match a type name exactly.
        Dim menu = DirectCast(Activator.CreateInstance(GetType(valraNo).Assembly.GetType("valraNo." & menuName)), Form)
        menu.Show()
        Try
            ClickThrough(menu, buttons.Split(","c), check)
        Finally
            menu.Close()
        End Try
    End Sub

    Private Shared Sub ClickThrough(ByVal form As Form, ByVal buttons As String(), ByVal check As Action(Of Form))
        Dim rest = buttons.Skip(1).ToArray()
        ' This recurses. Each button must open exactly one modal form, and the next button is
        ' clicked inside it. For "btnTpsp,Button2", btnTpsp is clicked on the menu and Button2 in
        ' the dialog that opens; check gets the form that Button2 opens.
        Assert.Single(WithDialogs(Sub() Click(form, buttons(0)),
                                  Sub(f) If rest.Length = 0 Then check(f) Else ClickThrough(f, rest, check)))
    End Sub

    Private Shared Function Pitanja() As List(Of DataRow)
        Return DatabaseTests.Query("SELECT * FROM Pitanja ORDER BY rb_pit").Rows.Cast(Of DataRow)().ToList()
    End Function

    ' Clicks the answers that question's row marks right, or else the wrong ones.
    Private Shared Sub Pick(ByVal f As Form, ByVal row As DataRow, ByVal right As Boolean)
        For Each letter In {"a", "b", "c"}
            ' A letter is clicked only if its odgovorio flag equals right and its answer text is
            ' not empty. If only b is right, right = False clicks A and C.
            If CBool(row("odgovorio" & letter)) = right AndAlso row("odgovor" & letter).ToString() <> "" Then Click(f, "btn" & letter.ToUpper())
        Next
        Click(f, "btnCheck")
    End Sub

    ''' <summary>
    ''' exam is True for forms that keep the score in the private fields nCount, nBrBod and
    ''' nProcNegativnih. It is False for exercise forms, which show the score in labels and the
    ''' question total in lblUkupno.
    ''' </summary>
    <Theory>
    <InlineData("ExerciseForm", "btnVcd", False)>
    <InlineData("ExerciseForm", "btnVb", False)>
    <InlineData("ExerciseForm", "btnVa", False)>
    <InlineData("ExerciseForm", "btnVpsp", False)>
    <InlineData("frmTest", "btnTpsp,Button2", True)>
    <InlineData("frmTest", "btnTa,Button3", True)>
    <InlineData("frmTest", "btnTb,Button4", True)>
    <InlineData("frmTest", "btnTcd,Button5", True)>
    <InlineData("frmTest2", "btnStart", True)>
    Sub ACategoryRunsATestFromItsPick(ByVal menuName As String, ByVal buttons As String, ByVal exam As Boolean)
        RunTest(menuName, buttons,
            Sub(f)
                Dim rows = Pitanja()
                ' The pick rebuilt Pitanja. The walk below needs at least a second question to
                ' move to.
                Assert.InRange(rows.Count, 2, 10)
                Dim number = Ctl(Of Label)(f, "lblBrPit")
                Assert.Equal("1", number.Text)
                Assert.Equal(rows(0)("pitanje").ToString(), Ctl(Of TextBox)(f, "txtPitanje").Text)
                Assert.Equal(rows(0)("odgovora").ToString(), Ctl(Of TextBox)(f, "txtA").Text)
                Assert.Equal(rows(0)("odgovorb").ToString(), Ctl(Of TextBox)(f, "txtB").Text)
                If Not exam Then Assert.Equal(rows.Count.ToString(), Ctl(Of Label)(f, "lblUkupno").Text)

                ' The right picks count one solved.
                Pick(f, rows(0), True)
                ' One right check must count one solved question, either in nCount or in lblCount.
                Assert.Equal(1, If(exam, CInt(Field(f, "nCount")), CInt(Ctl(Of Label)(f, "lblCount").Text)))

                ' Previous on the first question moves nothing and leaves the checked question shut.
                Click(f, "btnPrethodni")
                ' Answer button A must stay disabled, since the form is still on question 1, which
                ' is already checked.
                Assert.False(Ctl(Of Button)(f, "btnA").Enabled)

                ' A wrong pick adds that question's points to the negative ones.
                Click(f, "btnNaredni")
                Assert.Equal("2", number.Text)
                Pick(f, rows(1), False)
                Dim points = CInt(rows(1)("br_bodova"))
                ' The question's points as a percentage of all points; 3 of 30 gives 10. Exam
                ' forms are compared after CInt rounding, and exercise forms as the label's
                ' two-decimal text.
                Dim share = points / rows.Sum(Function(r) CInt(r("br_bodova"))) * 100
                If exam Then
                    Assert.Equal(points, CInt(Field(f, "nBrBod")))
                    Assert.Equal(CInt(share), CInt(Field(f, "nProcNegativnih")))
                Else
                    Assert.Equal(points.ToString(), Ctl(Of Label)(f, "lblBrBod").Text)
                    Assert.Equal(String.Format("{0:n2}", share) & "%", Ctl(Of Label)(f, "lblProcNegativnih").Text)
                End If

                ' A question already checked comes back without its answer buttons.
                Click(f, "btnPrethodni")
                Assert.Equal("1", number.Text)
                ' Once a question is checked, coming back to it must hide its answer buttons and
                ' leave btnCheck disabled.
                Assert.False(Ctl(Of Button)(f, "btnA").Visible)
                Assert.False(Ctl(Of Button)(f, "btnCheck").Enabled)
            End Sub)
    End Sub

    ''' <summary>
    ''' size is a full test's question count. Setting nKlikOdg to size - 1 makes the next check the
    ''' last one.
    ''' </summary>
    <Theory>
    <InlineData("ExerciseForm", "btnVcd", 10)>
    <InlineData("ExerciseForm", "btnVb", 48)>
    <InlineData("ExerciseForm", "btnVa", 38)>
    <InlineData("ExerciseForm", "btnVpsp", 38)>
    <InlineData("frmTest", "btnTpsp,Button2", 38)>
    <InlineData("frmTest", "btnTa,Button3", 38)>
    <InlineData("frmTest", "btnTb,Button4", 48)>
    <InlineData("frmTest", "btnTcd,Button5", 10)>
    <InlineData("frmTest2", "btnStart", 48)>
    Sub CheckingTheLastQuestionOfAFullTestGivesTheVerdict(ByVal menuName As String, ByVal buttons As String, ByVal size As Integer)
        RunTest(menuName, buttons,
            Sub(f)
                ' As if all other questions of a full test were checked already.
                SetField(f, "nKlikOdg", size - 1)
                ' A wrong pick as the last check must bring up the failing verdict as the only
                ' dialog.
                Dim verdict = WithDialogs(Sub() Pick(f, Pitanja()(0), False))
                Assert.Equal("Tvoje znanje nije zadovoljavajuće!", CStr(Field(Assert.Single(verdict), "msgbox_text")))
            End Sub)
    End Sub

    <Theory>
    <InlineData("ExerciseForm", "btnVcd")>
    <InlineData("frmTest", "btnTpsp,Button2")>
    <InlineData("frmTest", "btnTa,Button3")>
    <InlineData("frmTest", "btnTb,Button4")>
    <InlineData("frmTest", "btnTcd,Button5")>
    <InlineData("frmTest2", "btnStart")>
    Sub APickThatCannotRebuildItsTestSaysSoAndOpensNoTest(ByVal menuName As String, ByVal buttons As String)
        ' Without L.mdb, the last click must open an error box titled "plavo L" instead of the
        ' test form, and that box is the dialog handed to check.
        WithoutTheDatabase(Sub() RunTest(menuName, buttons, Sub(f) Assert.Equal("plavo L", f.Text)))
    End Sub

    <Theory>
    <InlineData("QuizForm")>
    <InlineData("PracticeForm")>
    <InlineData("ATestForm")>
    <InlineData("PspTestForm")>
    <InlineData("frmTTestPSP")>
    <InlineData("frmTTestA")>
    <InlineData("frmTTestB")>
    <InlineData("frmTTestCD")>
    <InlineData("frmTest2010")>
    Sub ATestWithoutItsDataSaysSo(ByVal formName As String)
        Dim test = DirectCast(Activator.CreateInstance(GetType(valraNo).Assembly.GetType("valraNo." & formName)), Form)
        Dim dialogs As List(Of Form) = Nothing
        ' The test form is itself modal here, so WithDialogs hands over and closes it as well as
        ' the error box. The assertion needs only that a box titled "plavo L" was among them.
        WithoutTheDatabase(Sub() dialogs = WithDialogs(Sub() test.ShowDialog()))
        Assert.Contains(dialogs, Function(d) d.Text = "plavo L")
    End Sub

    <Theory>
    <InlineData("frmTest", "btnTpsp,Button1")>
    <InlineData("frmTest", "btnTa,Button1")>
    <InlineData("frmTest", "btnTb,Button1")>
    <InlineData("frmTest", "btnTcd,Button1")>
    <InlineData("frmTest2", "btnStart")>
    Sub TheExamTimeOutMessageGivesTheRealTotal(ByVal menuName As String, ByVal buttons As String)
        RunTest(menuName, buttons,
            Sub(f)
                Dim total = Pitanja().Count
                Dim clock = Ctl(Of Label)(f, "lblSatVezba")
                ' After one Tick from a counter of 119, the clock label must read "2 min.".
                SetField(f, "counter", 119)
                Raise(f, "satVezba_Tick")
                Assert.Equal("2 min.", clock.Text)
                ' A counter far past any time limit makes the next Tick end the exam with a
                ' message. Its text must report 0 solved out of the real number of rows in
                ' Pitanja.
                SetField(f, "counter", 100000)
                Dim message = WithDialogs(Sub() Raise(f, "satVezba_Tick"))
                Assert.Contains("Rješeno: 0 / " & total, CStr(Field(Assert.Single(message), "msgbox_text")))
            End Sub)
    End Sub

End Class
