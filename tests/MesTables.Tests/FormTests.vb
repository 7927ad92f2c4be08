''' <summary>
''' Drives Frm_main end to end through the Harness: each test seeds the saved settings with
''' ShowForm, then clicks, types and pumps the form's timers, and checks titles, captions, labels
''' and scores. A test that starts a set and leaves it running ends it with a second BtnGo click
''' while the form is still open. Timed steps wait on a visible state (the answer box enabled again,
''' the Go caption back), never on a fixed sleep alone.
''' </summary>
Public Class FormTests

    <Fact>
    Public Sub Load_PutsTheSavedSettingsIntoTheControls()
        Using form As Frm_main = ShowForm(Sub(s)
                                              s.Operation = "Additions" : s.Tables = "2, 5" : s.Manuel = True
                                              s.QuestionSpeed = 7 : s.Amplitude = 15 : s.FeedbackDelay = 4
                                              s.Aleatoire = True : s.ReversedQuestion = "Toujours"
                                              s.Variantes = "Centaines" : s.Note = False : s.NbQuest = 20
                                          End Sub)
            ' The title lists the saved tables, and the numbered check boxes follow it: only boxes
            ' 2 and 5 are checked.
            Assert.Equal("2, 5", form.Text)
            Assert.True(form.RdBtnAdd.Checked)
            Assert.Equal({False, True, False, False, True, False},
                         {form.CheckBox1, form.CheckBox2, form.CheckBox3, form.CheckBox4, form.CheckBox5, form.CheckBox6}.Select(Function(c) c.Checked))
            Assert.True(form.CheckBoxManuel.Checked)
            ' NumericUpDown.Value is a Decimal, hence the D literals.
            Assert.Equal({7D, 15D, 4D}, {form.NupDwnQuestSpeed.Value, form.NupDwnAmplitude.Value, form.NupDwnFeedBack.Value})
            Assert.True(form.RadBtnAleaOui.Checked)
            Assert.True(form.rdBtnToujours.Checked)
            Assert.True(form.CheckBoxX100.Checked)
            Assert.False(form.ChckBxPerCent.Checked)
            ' NbQuest comes back as text in the limited-count box.
            Assert.Equal("20", form.exttxbxNbreItemsLimited.Text)
            ' Two tables with the saved amplitude of 15: 2 × 16.
            Assert.Equal(" sur les 32 possibles.", form.lblItemsLimited.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Operation_SetsTheQuestionsAndTheVariantCaptions()
        Using form As Frm_main = ShowForm(Sub(s) s.Manuel = True)
            form.RdBtnAdd.Checked = True
            ' The variant captions follow the operation; the double space in the x10 caption is
            ' part of the expected text.
            Assert.Equal({"6  + 70", "60 + 70"}, {form.CheckBoxX10.Text, form.CheckBoxX100.Text})
            form.BtnGo.PerformClick()
            ' With the default tables the first question the test expects is table 1 with
            ' multiplier 0.
            Assert.Equal("1 + 0 =", form.LblQuestion.Text)
            ' The second click stops the set, so the operation can be changed again.
            form.BtnGo.PerformClick()

            form.RdBtnMult.Checked = True
            Assert.Equal({"6  x 70", "60 x 70"}, {form.CheckBoxX10.Text, form.CheckBoxX100.Text})
            form.BtnGo.PerformClick()
            Assert.Equal("1 x 0 =", form.LblQuestion.Text)
            form.BtnGo.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub Tables_ClickAddsOrRemovesATable_InverserFlipsEveryBox()
        ' An empty Tables string leaves every box unchecked, and the title asks for tables.
        Using form As Frm_main = ShowForm(Sub(s) s.Tables = "")
            Assert.Equal("Choisis les tables que tu souhaites travailler.", form.Text)
            For Each box As CheckBox In {form.CheckBox7, form.CheckBox2, form.CheckBox5}
                ' OnClick runs the check box's own click handling, which toggles Checked as a user
                ' click does; the boxes are clicked as 7, 2, 5, yet the title lists them sorted.
                Raise(box, "OnClick", EventArgs.Empty)
            Next
            Assert.Equal("2, 5, 7", form.Text)
            Assert.True(form.CheckBox7.Checked)
            ' The limited-count group is enabled with three tables here and disabled with one
            ' below.
            Assert.True(form.grpbxItemsLimited.Enabled)
            Raise(form.CheckBox5, "OnClick", EventArgs.Empty)
            Raise(form.CheckBox7, "OnClick", EventArgs.Empty)
            Assert.Equal("2", form.Text)
            Assert.False(form.grpbxItemsLimited.Enabled)
            Raise(form.CheckBox2, "OnClick", EventArgs.Empty)
            ' Removing the last table brings back the prompt.
            Assert.Equal("Choisis les tables que tu souhaites travailler.", form.Text)

            Raise(form.CheckBox2, "OnClick", EventArgs.Empty)
            ' Checking CheckBoxAll inverts each table box: 2 was checked and is cleared, every
            ' other box from 1 to 15 becomes checked.
            form.CheckBoxAll.Checked = True
            Assert.Equal("1, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15", form.Text)
            Assert.False(form.CheckBox2.Checked)
            Assert.True(form.CheckBox15.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub Go_WithNoTable_WarnsAndStartsNothing()
        Using form As Frm_main = ShowForm(Sub(s) s.Tables = "")
            ' The one message box, captioned ATTENTION, is all that happens: Go keeps its initial
            ' "Go !" caption, unlike the "&Go!" shown after a set ends.
            Assert.Equal({"ATTENTION"}, CloseDialogs(Sub() form.BtnGo.PerformClick()))
            Assert.Equal("Go !", form.BtnGo.Text)
            Assert.True(form.GroupBoxReglages.Enabled)
            Assert.False(form.TxtBxAnswer.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub PracticeSet_ScoresEachAnswer_AndEndsWithTheScoreOutOf20AndASmiley()
        Using form As Frm_main = ShowForm(Sub(s)
                                              s.Tables = "3" : s.QuestionSpeed = 10 : s.FeedbackDelay = 2
                                              s.Son = True : s.Note = True
                                          End Sub)
            ' With repetition off, a wrong answer is not added at the end, so the set stays at 11
            ' questions.
            form.chkbxRepeatQuestion.Checked = False
            ' With Son = Oui, the sounds played after each answer raise no error box.
            Dim dialogs As List(Of String) = CloseDialogs(
                Sub()
                    form.BtnGo.PerformClick()
                    Assert.Equal("3 x 0 =", form.LblQuestion.Text)
                    ' One table gives 11 questions, multipliers 0 to 10 in order.
                    Assert.Equal("Question n°1 sur 11", form.TSSLblState.Text)
                    ' Enter presses the answer button.
                    form.TxtBxAnswer.Text = "0"
                    Raise(form.TxtBxAnswer, "ProcessDialogKey", Keys.Enter)
                    Assert.Equal("C'est exact.", form.LblCorrect.Text)
                    Assert.Equal("Score : 1 / 1", form.TSSLblScore.Text)

                    ' FeedbackDelay is 2, so the next question waits until the answer box is
                    ' enabled again.
                    WaitNextQuestion(form)
                    Assert.Equal("3 x 1 =", form.LblQuestion.Text)
                    Assert.Equal("Question n°2 sur 11", form.TSSLblState.Text)
                    Answer(form, "5")
                    Assert.Equal("C'est faux !", form.LblCorrect.Text)
                    ' A wrong answer shows the right one, 3 × 1 = 3.
                    Assert.Equal("La réponse était : 3", form.LblSoluce.Text)
                    Assert.Equal("Score : 1 / 2", form.TSSLblScore.Text)

                    For multiplier As Integer = 2 To 10
                        WaitNextQuestion(form)
                        ' The nine remaining answers are all right, so the set ends with 10 right
                        ' out of 11.
                        Answer(form, (3 * multiplier).ToString)
                    Next
                    ' After the last answer the set ends by itself and Go takes back its caption.
                    WaitUntil(Function() form.BtnGo.Text = "&Go!")
                End Sub)
            ' No message box opened during the whole set.
            Assert.Empty(dialogs)
            ' 10 right out of 11: 18.18 rounds to 18.
            Assert.Equal("Score: 18 / 20", form.LblSoluce.Text)
            ' The error count goes to the correct-answer label once the set ends.
            Assert.Equal(" (1 erreur)", form.LblCorrect.Text)
            Assert.True(form.PictureBoxSmiley.Visible)
            Assert.NotNull(form.PictureBoxSmiley.Image)
            Assert.True(form.GroupBoxReglages.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Stop_BeforeTheEnd_ScoresInPercentOnTheWholeSet()
        Using form As Frm_main = ShowForm(Sub(s)
                                              s.Tables = "3" : s.Manuel = True : s.FeedbackDelay = 2 : s.Note = False
                                          End Sub)
            form.BtnGo.PerformClick()
            ' While a set runs, the button reads Stop and the settings cannot be changed.
            Assert.Equal("&Stop", form.BtnGo.Text)
            Assert.False(form.GroupBoxReglages.Enabled)
            Answer(form, "0")
            WaitNextQuestion(form)
            ' Stopping still divides by the whole set: 1 / 11 = 9.09 %, shown as 9%.
            form.BtnGo.PerformClick()
            ' 1 right out of the 11 of the set.
            Assert.Equal("Score: 9%", form.LblSoluce.Text)
            Assert.Equal("&Go!", form.BtnGo.Text)
            ' Stopping clears the question.
            Assert.Equal("", form.LblQuestion.Text)
            Assert.True(form.GroupBoxReglages.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Countdown_SubmitsAnUnansweredQuestionAsAnError_ManualModeHasNone()
        Using form As Frm_main = ShowForm(Sub(s)
                                              s.Tables = "3"
                                              s.QuestionSpeed = 2
                                              s.FeedbackDelay = 6
                                          End Sub)
            form.BtnGo.PerformClick()
            ' Without Manuel the countdown label is shown.
            Assert.True(form.LabelCountDownTimer.Visible)
            ' "3 x 0 =": the right answer is 0, and an empty box must not pass for it.
            WaitUntil(Function() form.LblCorrect.Visible, 5)
            ' QuestionSpeed is 2 seconds and the wait allows 5, so the countdown ran out and
            ' submitted the empty box as an error.
            Assert.Equal("C'est faux !", form.LblCorrect.Text)
            Assert.Equal("Score : 0 / 1", form.TSSLblScore.Text)
            WaitNextQuestion(form)
            form.BtnGo.PerformClick()
        End Using

        Using form As Frm_main = ShowForm(Sub(s)
                                              s.Tables = "3"
                                              s.QuestionSpeed = 2
                                              s.Manuel = True
                                          End Sub)
            form.BtnGo.PerformClick()
            ' In manual mode there is no countdown.
            Assert.False(form.LabelCountDownTimer.Visible)
            ' Three seconds is more than the 2-second QuestionSpeed, yet nothing is submitted and
            ' the box stays open.
            Pump(3)
            Assert.False(form.LblCorrect.Visible)
            Assert.True(form.TxtBxAnswer.Enabled)
            form.BtnGo.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub EmptyAnswer_IsRefused()
        Using form As Frm_main = ShowForm(Sub(s)
                                              s.Tables = "3"
                                              s.Manuel = True
                                          End Sub)
            form.BtnGo.PerformClick()
            Answer(form, " ")
            ' A blank answer is not judged: no feedback, the score stays 0 / 0 and the box stays
            ' enabled for another try.
            Assert.False(form.LblCorrect.Visible)
            Assert.True(form.TxtBxAnswer.Enabled)
            Assert.Equal("Score : 0 / 0", form.TSSLblScore.Text)
            form.BtnGo.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub WrongAnswer_IsAskedAgainAtTheEnd()
        Using form As Frm_main = ShowForm(Sub(s)
                                              s.Tables = "3"
                                              s.Manuel = True
                                              s.FeedbackDelay = 2
                                          End Sub)
            ' Repetition is on by default.
            Assert.True(form.chkbxRepeatQuestion.Checked)
            form.BtnGo.PerformClick()
            Answer(form, "5")
            ' The wrong answer is added at the end, so the progress maximum goes from 11 to 12.
            Assert.Equal(12, form.TestProgress.Maximum)
            WaitNextQuestion(form)
            Assert.Equal("Question n°2 sur 12", form.TSSLblState.Text)
            ' A negative answer fails the parse: a message, then an error like any other.
            Assert.Single(CloseDialogs(Sub() Answer(form, "-3")))
            Assert.Equal("C'est faux !", form.LblCorrect.Text)
            ' Each error adds one more question: 12 becomes 13.
            Assert.Equal(13, form.TestProgress.Maximum)
            WaitNextQuestion(form)
            form.BtnGo.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub LimitedNumber_IsCorrected_AndGivesTheSetItsSize()
        Using form As Frm_main = ShowForm(Sub(s)
                                              s.Tables = "2, 5, 7"
                                              s.Manuel = True
                                          End Sub)
            Dim box As ExtendedTextbox = form.exttxbxNbreItemsLimited
            ' Each table gives 11 items with the default amplitude, so three tables give 33.
            Assert.Equal(" sur les 33 possibles.", form.lblItemsLimited.Text)
            form.chkbxItemsLimited.Checked = True
            ' Empty: the maximum, 3 tables × 11; under 10: 10; over the maximum or not a number:
            ' the maximum.
            For Each typed As String() In {({"", "33"}), ({"5", "10"}), ({"50", "33"}), ({"abc", "33"})}
                box.Text = typed(0)
                ' Each corrected entry raises exactly one message box.
                Assert.Single(CloseDialogs(Sub() Raise(box, "OnValidated", EventArgs.Empty)))
                Assert.Equal(typed(1), box.Text)
            Next
            box.Text = "12"
            ' 12 lies between 10 and 33, so it is kept with no message.
            Assert.Empty(CloseDialogs(Sub() Raise(box, "OnValidated", EventArgs.Empty)))
            form.BtnGo.PerformClick()
            ' The set takes its size from the limit: 12 questions.
            Assert.Equal("Question n°1 sur 12", form.TSSLblState.Text)
            form.BtnGo.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub BuildQuestAnswerPair_FollowsTheOperationTheVariantAndTheReversedForm()
        Using form As Frm_main = ShowForm()
            ' Operation, variant box (none, x10, x100), then for 7 and 3 the normal and the
            ' reversed question with their solutions.
            Dim cases As Object()() = {
                New Object() {form.RdBtnAdd, Nothing, "7 + 3 =", 10, "7 + ? = 10", 3},
                New Object() {form.RdBtnAdd, form.CheckBoxX10, "70 + 3 =", 73, "70 + ? = 73", 3},
                New Object() {form.RdBtnAdd, form.CheckBoxX100, "70 + 30 =", 100, "70 + ? = 100", 30},
                New Object() {form.RdBtnMult, Nothing, "7 x 3 =", 21, "7 x ? = 21", 3},
                New Object() {form.RdBtnMult, form.CheckBoxX10, "70 x 3 =", 210, "70 x ? = 210", 3},
                New Object() {form.RdBtnMult, form.CheckBoxX100, "70 x 30 =", 2100, "70 x ? = 2100", 30}}
            For Each c As Object() In cases
                ' Each case selects its operation, clears both variant boxes and checks at most
                ' one of them.
                DirectCast(c(0), RadioButton).Checked = True
                form.CheckBoxX10.Checked = False
                form.CheckBoxX100.Checked = False
                If c(1) IsNot Nothing Then DirectCast(c(1), CheckBox).Checked = True
                form.rdBtnJamais.Checked = True
                ' The pair is question then solution. The x10 variant scales the first number (7
                ' becomes 70) and x100 scales both: 70 x 30 = 2100. The reversed form asks for the
                ' second number, so its solution is 3 or 30.
                Assert.Equal({c(2), c(3)}, form.BuildQuestAnswerPair(7, 3).ToArray())
                form.rdBtnToujours.Checked = True
                Assert.Equal({c(4), c(5)}, form.BuildQuestAnswerPair(7, 3).ToArray())
            Next

            ' Possible: each question takes one form or the other, and both come.
            form.rdBtnPossible.Checked = True
            Dim questions As New HashSet(Of String)
            For i As Integer = 1 To 60
                questions.Add(CStr(form.BuildQuestAnswerPair(7, 3)(0)))
            Next
            Assert.Equal({"70 x ? = 2100", "70 x 30 ="}, questions.OrderBy(Function(q) q).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub Settings_WrittenOnClose_AreReadAtTheNextLoad()
        ' The first form is closed without Using; closing it writes the settings.
        Dim first As Frm_main = ShowForm()
        first.RdBtnAdd.Checked = True
        first.NupDwnAmplitude.Value = 12
        first.Close()

        ' The second form is built without ShowForm, so the settings file is not reset and its
        ' Load reads what the first form wrote.
        Using second As Frm_main = Show(New Frm_main())
            Assert.True(second.RdBtnAdd.Checked)
            Assert.Equal(12D, second.NupDwnAmplitude.Value)
            ' Untouched settings keep their defaults.
            Assert.Equal("1,2,3,4,5,6,7,8,9,10", second.Text)
            Assert.Equal(5D, second.NupDwnQuestSpeed.Value)
            Assert.True(second.rdBtnJamais.Checked)
            Assert.True(second.ChckBxPerCent.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub About_ShowsTheProgramsValues_ClosesOnOK_AndOpensAgain()
        Using form As Frm_main = ShowForm()
            ' The About box is opened twice to show that OK closes it and it can be opened again.
            For Each time As Integer In {1, 2}
                Dim shown As String() = Nothing
                Dim captions As List(Of String) = CloseDialogs(
                    Sub() form.AProposToolStripMenuItem.PerformClick(),
                    Sub(dialog)
                        Dim about As Frm_About = DirectCast(dialog, Frm_About)
                        shown = {about.LblTitre.Text, about.LblVersion.Text, about.LblCopyright.Text, about.LblDescription.Text}
                        about.BtnOK.PerformClick()
                    End Sub)
                ' A single caption shows that one box opened and that OK closed it.
                Assert.Equal({"A propos de MesTables"}, captions)
                Assert.Equal({"MesTables", "Version 1.0.0.0", "Copyright © 2010",
                              "Entraînement aux tables d'addition et de multiplication."}, shown)
            Next
        End Using
    End Sub
End Class
