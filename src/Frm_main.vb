''' <summary>
''' Runs arithmetic drills on chosen addition or multiplication tables, and keeps each option in
''' step between its control, My.Settings and an m_ field. Frm_main_Load reloads the settings and
''' pushes them into the controls, whose change handlers write them back, and FormClosing saves
''' them. Go calls StartPracticeSet, which builds the (table, operand) pairs. ShowNextExpression
''' turns each pair into a question through BuildQuestAnswerPair, BtnAnswer_Click scores the answer,
''' and the one-shot NextExpressionDelay brings up the next question. Outside manual mode
''' CountDownTimer submits for the user when time runs out, and StopPracticeSet ends the run and
''' shows the score.
''' </summary>
Public Class Frm_main
    Inherits System.Windows.Forms.Form
#Region "Vars Globales"
    'TypeOperation choisi
    Private m_TypeOperations As String
    '#######
    Private m_TablesRetenues As New List(Of Integer)
    '#######
    Private m_Manuel As Boolean
    ''' <summary>
    ''' Seconds allowed per question; each new question copies it into m_countDownIndex, which
    ''' DecrementCountDown counts down.
    ''' </summary>
    Private m_countDownTime As Integer
    '#######
    Private m_Amplitude As Integer
    '#######
    Private m_Son As Boolean
    '#######
    Private m_FeedBackDelay As Integer
    '#######
    Private m_Aleatoire As Boolean
    '#######
    Private m_Inversed As String
    '#######
    Private m_Variantes As String
    '#######
    Private m_Limited As Boolean
    ''' <summary>
    ''' Number of questions kept when the limit is on; the textbox's Validated handler holds it
    ''' between 10 and the number of possible pairs.
    ''' </summary>
    Private m_NbQuest As Integer

    'index des statistiques
    Private m_practiceSetIndex As Integer = 0
    'compte le nombre de bonnes réponses...
    Private m_totalCorrect As Integer = 0
    Private m_totalErreurs As Integer = 0
    ''' <summary>
    ''' Incremented when a question is shown, not when it is answered; it is the denominator of the
    ''' running score.
    ''' </summary>
    Private m_totalQuestions As Integer = 0

    'Index du temps en seconds qui défile
    Private m_countDownIndex As Integer = 0

#Region "Enumerating"
    'pour énumérer les types d'opérations
    Private Enum TypeOperation
        ''' <summary>
        ''' The settings and m_TypeOperations hold these names as text, such as "Multiplications",
        ''' and the code compares them through ToString.
        ''' </summary>
        Additions = 0
        Multiplications = 1
    End Enum
    'pour énumérer les types de réponses
    Private Enum Inversed
        ''' <summary>
        ''' Jamais gives the direct form and Toujours the missing-operand form; BuildQuestAnswerPair
        ''' treats any other value, Possible included, as a coin flip between the two.
        ''' </summary>
        Jamais = 0
        Possible = 1
        Toujours = 2
    End Enum
    'pour les variantes
    Private Enum Variante
        ''' <summary>
        ''' Dizaines multiplies only the left operand by 10, while Centaines multiplies both
        ''' operands by 10.
        ''' </summary>
        Standard = 0
        Dizaines = 1
        Centaines = 2
    End Enum
#End Region
    ''' <summary>
    ''' Ticks every second while a question is timed; it is created and configured in Frm_main_Load.
    ''' </summary>
    Private WithEvents CountDownTimer As System.Timers.Timer
    ''' <summary>
    ''' One-shot pause between the feedback on an answer and the next question.
    ''' </summary>
    Private WithEvents NextExpressionDelay As System.Timers.Timer
    ''' <summary>
    ''' Each entry is {table, operand}. The list order is the question order, and wrong answers may
    ''' be appended to the end when repetition is on.
    ''' </summary>
    Private m_practiceSet As New List(Of Integer())

    Private m_LaQuestion As String
    ''' <summary>
    ''' The solution is kept as text for display; scoring converts it back with CInt.
    ''' </summary>
    Private m_LaSoluce As String

#End Region

#Region "CheckBoxes"

    ' ######################################################################
    ' Checkboxes concernant le type d'opération choisie
    ' ######################################################################
    Private Sub RdBtnAdd_CheckedChanged(sender As Object, e As EventArgs) _
    Handles RdBtnAdd.CheckedChanged
        ' Clicking one radio button also unchecks the other, so both handlers run. Each maps its
        ' own state to the same operation, so the result does not depend on which handler runs
        ' last.
        If RdBtnAdd.Checked = True Then
            My.Settings.Operation = TypeOperation.Additions.ToString
            CheckBoxX10.Text = "6  + 70"
            CheckBoxX100.Text = "60 + 70"

        Else
            My.Settings.Operation = TypeOperation.Multiplications.ToString
            CheckBoxX10.Text = "6  x 70"
            CheckBoxX100.Text = "60 x 70"
        End If
        m_TypeOperations = My.Settings.Operation

    End Sub
    '+++++++++++++++++++++++++=

    Private Sub RdBtnMult_CheckedChanged(sender As Object, e As EventArgs) _
    Handles RdBtnMult.CheckedChanged
        If RdBtnMult.Checked = True Then
            My.Settings.Operation = TypeOperation.Multiplications.ToString
            CheckBoxX10.Text = "6  x 70"
            CheckBoxX100.Text = "60 x 70"
        Else
            My.Settings.Operation = TypeOperation.Additions.ToString
            CheckBoxX10.Text = "6  + 70"
            CheckBoxX100.Text = "60 + 70"
        End If
        m_TypeOperations = My.Settings.Operation

    End Sub
    '++++++++++++++++++++++++++++++++++++++++

    Private Sub CheckBoxes_Click(sender As Object, e As EventArgs) _
    Handles _
    CheckBox1.Click, CheckBox2.Click, CheckBox3.Click, CheckBox4.Click,
    CheckBox5.Click, CheckBox6.Click, CheckBox7.Click, CheckBox8.Click,
    CheckBox9.Click, CheckBox10.Click, CheckBox11.Click, CheckBox12.Click,
    CheckBox13.Click, CheckBox14.Click, CheckBox15.Click
        ' Uses Click rather than CheckedChanged because Click comes from the user, not from code
        ' setting Checked, so MiseAJourParametres can restore the boxes without toggling the list.
        Dim MyCheckBox As CheckBox = DirectCast(sender, CheckBox)
        UpDateList(TrimTout(MyCheckBox.Text))
    End Sub
    '+++++++++++++++++++++++++++++++
    Private Sub CheckBoxAll_CheckedChanged(sender As Object, e As EventArgs) _
    Handles CheckBoxAll.CheckedChanged
        ' Inverts every box in PanelChkBx and toggles its table through UpDateList, so the list
        ' follows the boxes. With 2 and 5 checked among 15 boxes, the other 13 become selected and
        ' 2 and 5 are dropped. Setting Checked here raises no Click, so no table is toggled twice.
        ' Every control in the panel must be a CheckBox.
        For Each Chkb As CheckBox In PanelChkBx.Controls
            If Chkb.Checked = True Then
                Chkb.Checked = False
            Else
                Chkb.Checked = True
            End If
            UpDateList(Chkb.Text)
        Next
    End Sub

    ' ######################################################################
    ' Checkboxes concernant la durée de chaque exercice
    ' ######################################################################
    Private Sub CheckBoxManuel_CheckedChanged(sender As Object, e As EventArgs) _
    Handles CheckBoxManuel.CheckedChanged
        ' Manual mode disables the speed control and hides the countdown label; ShowNextExpression
        ' then leaves CountDownTimer off, so each question waits for an answer.
        If CheckBoxManuel.Checked Then
            NupDwnQuestSpeed.Enabled = False
            LabelCountDownTimer.Visible = False
            My.Settings.Manuel = True
        Else
            NupDwnQuestSpeed.Enabled = True
            ' Leaving manual mode re-reads the speed control, so the countdown uses its current
            ' value.
            My.Settings.QuestionSpeed = NupDwnQuestSpeed.Value
            m_countDownTime = NupDwnQuestSpeed.Value
            LabelCountDownTimer.Visible = True
            My.Settings.Manuel = False
        End If
        m_Manuel = My.Settings.Manuel
    End Sub
    '+++++++++++++++++++++++++++++++++++++++++++++++
    Private Sub NupDwnQuestSpeed_ValueChanged(sender As Object, e As EventArgs) _
    Handles NupDwnQuestSpeed.ValueChanged
        My.Settings.QuestionSpeed = NupDwnQuestSpeed.Value
        m_countDownTime = NupDwnQuestSpeed.Value
        LabelCountDownTimer.Text = m_countDownTime.ToString
    End Sub
    '++++++++++++++++++++++++++++++++++++++++
    Private Sub NupDwnAmplitude_ValueChanged(sender As Object, e As EventArgs) _
    Handles NupDwnAmplitude.ValueChanged
        My.Settings.Amplitude = NupDwnAmplitude.Value
        m_Amplitude = NupDwnAmplitude.Value
        ' Each table yields one question per operand from 0 to the amplitude, so 3 tables with
        ' amplitude 10 give 3 × 11 = 33 possible questions.
        lblItemsLimited.Text = " sur les " & (m_TablesRetenues.Count * (NupDwnAmplitude.Value + 1)).ToString & " possibles."
    End Sub
    '++++++++++++++++++++++++++++++++++++++
    Private Sub RadBtnSon_CheckedChanged(sender As Object, e As EventArgs) _
    Handles RadBtnSonOui.CheckedChanged, RadBtnSonNon.CheckedChanged
        If RadBtnSonOui.Checked Then
            My.Settings.Son = True
        Else
            My.Settings.Son = False
        End If
        m_Son = My.Settings.Son
    End Sub
    '+++++++++++++++++++++++++++++++++++++++++++++++
    Private Sub NupDwnFeedBack_ValueChanged(sender As Object, e As EventArgs) _
    Handles NupDwnFeedBack.ValueChanged
        ' Stored in seconds; BtnAnswer_Click multiplies it by 1000 for the feedback timer.
        My.Settings.FeedbackDelay = NupDwnFeedBack.Value
        m_FeedBackDelay = NupDwnFeedBack.Value
    End Sub
    '+++++++++++++++++++++++++++++++++++++++++++++++
    Private Sub RadBtnAlea_CheckedChanged(sender As Object, e As EventArgs) _
    Handles RadBtnAleaOui.CheckedChanged, RadBtnAleaNon.CheckedChanged
        If RadBtnAleaOui.Checked Then
            My.Settings.Aleatoire = True
        Else
            My.Settings.Aleatoire = False
        End If
        m_Aleatoire = My.Settings.Aleatoire
    End Sub
    '+++++++++++++++++++++++++++++++++++++++++++++++
    Private Sub TypeDePropositions(sender As Object, e As EventArgs) _
    Handles rdBtnJamais.CheckedChanged, rdBtnPossible.CheckedChanged, rdBtnToujours.CheckedChanged
        Dim MyRadBtn As RadioButton = DirectCast(sender, RadioButton)
        ' The caption is what gets stored and later compared with the Inversed names, so a caption
        ' other than Jamais or Toujours leads to the coin-flip branch.
        My.Settings.ReversedQuestion = MyRadBtn.Text
        m_Inversed = My.Settings.ReversedQuestion
    End Sub
    '++++++++++++++++++++++++++
    Private Sub CheckBoxX10_CheckedChanged(sender As Object, e As EventArgs) _
    Handles CheckBoxX10.CheckedChanged
        If CheckBoxX10.Checked Then
            ' Checking this box unchecks X100, whose handler stores Standard before this handler
            ' resumes and stores Dizaines. The last write wins, which keeps the two variants
            ' exclusive.
            CheckBoxX100.Checked = False
            My.Settings.Variantes = Variante.Dizaines.ToString
        Else
            My.Settings.Variantes = Variante.Standard.ToString
        End If
        m_Variantes = My.Settings.Variantes
    End Sub
    '++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    Private Sub CheckBoxX100_CheckedChanged(sender As Object, e As EventArgs) _
    Handles CheckBoxX100.CheckedChanged
        If CheckBoxX100.Checked Then
            CheckBoxX10.Checked = False
            My.Settings.Variantes = Variante.Centaines.ToString
        Else
            My.Settings.Variantes = Variante.Standard.ToString
        End If
        m_Variantes = My.Settings.Variantes
    End Sub
    '########################################################################
    Private Sub ChkbxItemsLimited_CheckedChanged(sender As Object, e As EventArgs) _
    Handles chkbxItemsLimited.CheckedChanged
        ' StartPracticeSet cuts the set down to m_NbQuest only when this flag is set.
        If chkbxItemsLimited.Checked Then
            m_Limited = True
            My.Settings.Limited = True
        Else
            m_Limited = False
            My.Settings.Limited = False
        End If
    End Sub
    '########################################################################

    Private Sub ExttxbxNbreItemsLimited_Validated(sender As Object, e As EventArgs) _
    Handles exttxbxNbreItemsLimited.Validated
        If exttxbxNbreItemsLimited.Text = "" Then
            MsgBox("Tu ne dois pas laisser cette case vide ! !" & vbCrLf &
            "J'ai mis " & (m_TablesRetenues.Count * (NupDwnAmplitude.Value + 1)).ToString &
            ", mais tu peux changer.")
            ' An empty box falls back to the maximum, tables × (amplitude + 1).
            exttxbxNbreItemsLimited.Text = (m_TablesRetenues.Count * (NupDwnAmplitude.Value + 1)).ToString
            exttxbxNbreItemsLimited.Focus()
        Else
            Try
                ' The two bounds are checked in turn. With 3 tables and amplitude 0 the maximum is
                ' 3, so an entry of 5 is first raised to 10 and then lowered to 3.
                If CInt(exttxbxNbreItemsLimited.Text) < 10 Then
                    MsgBox("Tu ne dois pas demander moins de 10 questions !" & vbCrLf &
                           "J'ai mis 10 à ta place, mais tu peux changer.")

                    exttxbxNbreItemsLimited.Text = "10"
                    exttxbxNbreItemsLimited.Focus()
                End If

                If CInt(exttxbxNbreItemsLimited.Text) > m_TablesRetenues.Count * (NupDwnAmplitude.Value + 1) Then
                    MsgBox("Tu ne dois pas demander plus de questions qu'il est possible !" & vbCrLf &
                   "J'ai mis le nombre maximal à ta place, mais tu peux changer.")

                    exttxbxNbreItemsLimited.Text = (m_TablesRetenues.Count * (NupDwnAmplitude.Value + 1)).ToString
                    exttxbxNbreItemsLimited.Focus()
                End If
                ' Implicit String-to-Integer conversion of whatever text survived the checks;
                ' saving it lets the next session restore the same count.
                m_NbQuest = exttxbxNbreItemsLimited.Text
                My.Settings.NbQuest = m_NbQuest
            Catch ex As Exception
                MsgBox("Problème de conversion du nombre de questions." & vbCrLf &
                       ex.Message)
                exttxbxNbreItemsLimited.Text = (m_TablesRetenues.Count * (NupDwnAmplitude.Value + 1)).ToString
                exttxbxNbreItemsLimited.Focus()
            End Try
        End If
    End Sub

#End Region

#Region "Form"

    Private Sub Frm_main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) _
    Handles Me.FormClosing
        My.Settings.Save()
    End Sub

    Private Sub Frm_main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The restored values are pushed into the controls before the timers exist; none of the
        ' change handlers fired by those assignments touches a timer.
        My.Settings.Reload()
        MiseAJourParametres()

        NextExpressionDelay = New System.Timers.Timer

        'la boucle du timer
        With NextExpressionDelay
            ' Raises one Elapsed per arming. BtnAnswer_Click sets Enabled after each answer, and
            ' the timer stops itself after firing.
            .AutoReset = False
            .Enabled = False
        End With

        CountDownTimer = New System.Timers.Timer

        'la boucle du compte à rebours
        With CountDownTimer
            ' Ticks every second and repeats until disabled, so m_countDownIndex counts seconds.
            .Interval = 1000
            .AutoReset = True
            .Enabled = False
        End With
    End Sub
    ''' <summary>
    ''' Copies each saved setting into its control and its field. Assigning a control raises the
    ''' matching handler, which also sets the field, and the explicit copies cover values that do
    ''' not change and so raise no event.
    ''' </summary>
    Private Sub MiseAJourParametres()
        'from settings
        'Operation :
        If My.Settings.Operation = TypeOperation.Multiplications.ToString Then
            RdBtnMult.Checked = True
        Else
            RdBtnAdd.Checked = True
        End If
        m_TypeOperations = My.Settings.Operation

        'Tables
        If SplitStrToList(My.Settings.Tables).Count > 0 Then
            Me.Text = My.Settings.Tables
            m_TablesRetenues = SplitStrToList(My.Settings.Tables)
            lblItemsLimited.Text = " sur les " & (m_TablesRetenues.Count * (NupDwnAmplitude.Value + 1)).ToString & " possibles."
            ' The question limit is offered only with three or more tables; below that the limit
            ' is also switched off.
            If m_TablesRetenues.Count >= 3 Then
                grpbxItemsLimited.Enabled = True
            Else
                grpbxItemsLimited.Enabled = False
                chkbxItemsLimited.Checked = False
            End If


            For Each i As Integer In m_TablesRetenues
                For Each ctrl As CheckBox In PanelChkBx.Controls
                    ' Box captions may carry commas, dots or spaces, so they are trimmed before
                    ' being compared with the table number.
                    If TrimTout(ctrl.Text) = i.ToString Then
                        ctrl.CheckState = CheckState.Checked
                        Exit For
                    Else
                        ctrl.CheckState = CheckState.Unchecked
                    End If
                Next
            Next
        Else
            Me.Text = "Choisis les tables que tu souhaites travailler."
        End If

        'NupDwnQuestSpeed et CheckBoxManuel
        If My.Settings.Manuel Then
            CheckBoxManuel.Checked = True
        Else
            CheckBoxManuel.Checked = False
        End If
        m_Manuel = My.Settings.Manuel
        ' Assigning the NumericUpDown raises its ValueChanged handler when the value differs; the
        ' explicit copy below also covers the case where the value is unchanged and no event
        ' fires.
        NupDwnQuestSpeed.Value = My.Settings.QuestionSpeed
        m_countDownTime = My.Settings.QuestionSpeed

        'NupDwnAmplitude
        NupDwnAmplitude.Value = My.Settings.Amplitude
        m_Amplitude = My.Settings.Amplitude

        'GrpBxSon
        If My.Settings.Son Then
            RadBtnSonOui.Checked = True
        Else
            RadBtnSonNon.Checked = True
        End If
        m_Son = My.Settings.Son

        'NupDwnFeedBack
        NupDwnFeedBack.Value = My.Settings.FeedbackDelay
        m_FeedBackDelay = My.Settings.FeedbackDelay

        'GrpBxAlea
        If My.Settings.Aleatoire Then
            RadBtnAleaOui.Checked = True
        Else
            RadBtnAleaNon.Checked = True
        End If
        m_Aleatoire = My.Settings.Aleatoire

        'RadBtnsRenverse
        For Each ctrl As RadioButton In GroupBoxProposition.Controls
            If ctrl.Text = My.Settings.ReversedQuestion Then
                ctrl.Checked = True
            End If
        Next
        m_Inversed = My.Settings.ReversedQuestion

        'Variantes
        For Each ctrl As CheckBox In GroupBoxVariantes.Controls
            ' Variant boxes are matched by Tag because their captions change with the operation;
            ' each Tag must hold a Variante name, otherwise no box is checked.
            If CStr(ctrl.Tag) = My.Settings.Variantes Then
                ctrl.Checked = True
            End If
        Next
        m_Variantes = My.Settings.Variantes

        'Limiter les nombres de questions ?
        If My.Settings.Limited Then
            chkbxItemsLimited.Checked = True
            grpbxItemsLimited.Enabled = True
        Else
            chkbxItemsLimited.Checked = False
        End If
        m_Limited = My.Settings.Limited
        ' The count goes into both the field and the textbox; the textbox's range checks run only
        ' when the user leaves it.
        m_NbQuest = My.Settings.NbQuest
        exttxbxNbreItemsLimited.Text = My.Settings.NbQuest

    End Sub


    '####################################################################################
    Private Sub PlaySoundGagne()
        ' AudioPlayMode.Background returns at once while the sound plays, so the feedback shows
        ' without waiting for it.
        My.Computer.Audio.Play(My.Resources.Correct, AudioPlayMode.Background)
    End Sub


    '####################################################################################
    Private Sub PlaySoundPerdu()
        My.Computer.Audio.Play(My.Resources.IncorrectPacMan, AudioPlayMode.Background)
    End Sub
    Private Sub PlaySoundExcellent()
        My.Computer.Audio.Play(My.Resources.excellent, AudioPlayMode.Background)
    End Sub
    Private Sub PlaySoundWelcome()
        My.Computer.Audio.Play(My.Resources.welcome, AudioPlayMode.Background)
    End Sub

    '####################################################################################

    Private Function TpsEstime(ByVal NbrItems As Integer, ByVal QuestCountDown As Integer,
                               ByVal FeedBackCountDown As Integer) As String
        ' Gives milliseconds, counting each item as answer time plus feedback pause. Callers pass
        ' seconds × 1000, so 20 items at 5 s and 2 s give 20 × (5000 + 2000) = 140000 ms.
        Return Commun.ConvertMilliSecondeToString(NbrItems * (QuestCountDown + FeedBackCountDown))
    End Function


#End Region

#Region "Fonctions Utiles"
    ''' <summary>
    ''' Toggles a table: if present it is removed, if absent it is added. The list is then sorted,
    ''' saved as text, and the title and limit controls are refreshed. The caption must be numeric
    ''' once trimmed, or CInt throws.
    ''' </summary>
    Private Sub UpDateList(ByVal table As String)
        If m_TablesRetenues.Count > 0 AndAlso m_TablesRetenues.Contains(CInt(TrimTout(table))) Then
            m_TablesRetenues.Remove(CInt(TrimTout(table)))
        Else
            m_TablesRetenues.Add(CInt(TrimTout(table)))
        End If
        m_TablesRetenues.Sort()
        My.Settings.Tables = ListOfIntToStr(m_TablesRetenues)
        If String.IsNullOrEmpty(My.Settings.Tables) Then
            Me.Text = "Choisis les tables que tu souhaites travailler."
        Else
            Me.Text = My.Settings.Tables
        End If

        If m_TablesRetenues.Count >= 3 Then
            grpbxItemsLimited.Enabled = True
            lblItemsLimited.Text = " sur les " & (m_TablesRetenues.Count * (NupDwnAmplitude.Value + 1)).ToString & " possibles."
        Else
            grpbxItemsLimited.Enabled = False
            chkbxItemsLimited.Checked = False
            lblItemsLimited.Text = " sur les " & (m_TablesRetenues.Count * (NupDwnAmplitude.Value + 1)).ToString & " possibles."
        End If
    End Sub

    '#################################################################
    ' Méthodes pour gérer les listes de string et de int

    Private Function TrimTout(ByVal str As String) As String
        ' Only the ends are trimmed, so "7, " becomes "7" while "2, 5" keeps its inner separator.
        Dim delimItems() As Char = {",", ".", " "}
        Return str.Trim(delimItems)
    End Function
    '
    Private Function SplitStrToList(ByVal str As String) As List(Of Integer)
        Dim delimItems() As Char = {",", ".", " "}
        Dim ReturnedList As New List(Of Integer)
        ' Adjacent separators produce empty pieces: "2, 5" splits into "2", "" and "5". The empty
        ' pieces and any non-numeric piece are dropped below.
        Dim arrayItems() = str.Split(delimItems)

        For Each item As String In arrayItems
            If Not String.IsNullOrEmpty(item) AndAlso IsNumeric(item) Then
                ' The String piece is converted to Integer implicitly as it is added.
                ReturnedList.Add(item)
            End If
        Next
        ReturnedList.Sort()
        Return ReturnedList
    End Function
    '
    Private Function ListOfIntToStr(ByVal Lst As List(Of Integer)) As String
        Dim str As String = ""
        For Each i As Integer In Lst
            ' Builds "2, 5, " and trims the trailing separator to get "2, 5". An empty list gives
            ' an empty string, which UpDateList shows as no selection.
            str &= i.ToString & ", "
        Next
        Return TrimTout(str)
    End Function
    '#################################################################
    ' Construit le couple soluce-question
    Public Function BuildQuestAnswerPair(ByVal LeftNbr As Integer, ByVal RightNbr As Integer) As List(Of Object)
        Dim question As String = ""
        Dim solution As Integer = 0
        Dim answerPair As New List(Of Object)

        ' Both selectors compare against enum names because the settings hold strings; if either
        ' value matches no case, the result is ("", 0). LeftNbr is the table and RightNbr the
        ' operand taken from the practice set.
        Select Case m_TypeOperations

            Case TypeOperation.Additions.ToString
                Select Case m_Variantes
                    'Standard #################################
                    Case Variante.Standard.ToString
                        ' Direct form, where the answer is the result: 7 and 4 give "7 + 4 =" with
                        ' solution 11.
                        If m_Inversed = Inversed.Jamais.ToString Then
                            question = LeftNbr.ToString & " + " & RightNbr.ToString & " ="
                            solution = LeftNbr + RightNbr
                        Else
                            If m_Inversed = Inversed.Toujours.ToString Then
                                ' The right operand is hidden and becomes the answer: "7 + ? = 11"
                                ' with solution 4.
                                question = LeftNbr.ToString & " + ? = " & (LeftNbr + RightNbr).ToString
                                solution = RightNbr
                            Else
                                ' PileOuFace reseeds with Randomize and returns Int(2 × Rnd()),
                                ' which is 0 or 1 because Rnd stays below 1. A 0 gives the direct
                                ' form and a 1 the missing-operand form.
                                If PileOuFace() = 0 Then
                                    question = LeftNbr.ToString & " + " & RightNbr.ToString & " ="
                                    solution = LeftNbr + RightNbr
                                Else
                                    question = LeftNbr.ToString & " + ? = " & (LeftNbr + RightNbr).ToString
                                    solution = RightNbr
                                End If
                            End If
                        End If

                        'Dizaines #################################
                    Case Variante.Dizaines.ToString
                        If m_Inversed = Inversed.Jamais.ToString Then
                            ' Only the left operand is scaled: 7 and 4 give "70 + 4 =" with
                            ' solution 74, and the inverse form keeps the unscaled 4 as its
                            ' answer.
                            question = (LeftNbr * 10).ToString & " + " & RightNbr.ToString & " ="
                            solution = (LeftNbr * 10) + RightNbr
                        Else
                            If m_Inversed = Inversed.Toujours.ToString Then
                                question = (LeftNbr * 10).ToString & " + ? = " & (LeftNbr * 10 + RightNbr).ToString
                                solution = RightNbr
                            Else
                                If PileOuFace() = 0 Then
                                    question = (LeftNbr * 10).ToString & " + " & RightNbr.ToString & " ="
                                    solution = ((LeftNbr * 10) + RightNbr)
                                Else
                                    question = (LeftNbr * 10).ToString & " + ? = " & (LeftNbr * 10 + RightNbr).ToString
                                    solution = RightNbr
                                End If
                            End If
                        End If

                        'Centaines###################################
                    Case Variante.Centaines.ToString
                        If m_Inversed = Inversed.Jamais.ToString Then
                            ' Both operands are scaled: 7 and 4 give "70 + 40 =" with solution
                            ' 110, and the inverse form expects 40.
                            question = ((LeftNbr * 10).ToString & " + " & (RightNbr * 10).ToString & " =")
                            solution = LeftNbr * 10 + RightNbr * 10
                        Else
                            If m_Inversed = Inversed.Toujours.ToString Then
                                question = (LeftNbr * 10).ToString & " + ? = " & (LeftNbr * 10 + RightNbr * 10).ToString
                                solution = RightNbr * 10
                            Else
                                If PileOuFace() = 0 Then
                                    question = (LeftNbr * 10).ToString & " + " & (RightNbr * 10).ToString & " ="
                                    solution = LeftNbr * 10 + RightNbr * 10
                                Else
                                    question = (LeftNbr * 10).ToString & " + ? = " & (LeftNbr * 10 + RightNbr * 10).ToString
                                    solution = RightNbr * 10
                                End If
                            End If
                        End If
                End Select

            Case TypeOperation.Multiplications.ToString
                Select Case m_Variantes
                    Case Variante.Standard.ToString
                        'Standard#######################
                        If m_Inversed = Inversed.Jamais.ToString Then
                            ' Same layout as the additions block with x in place of +: 7 and 4
                            ' give "7 x 4 =" with 28, or "7 x ? = 28" with 4.
                            question = LeftNbr.ToString & " x " & RightNbr.ToString & " ="
                            solution = LeftNbr * RightNbr
                        Else
                            If m_Inversed = Inversed.Toujours.ToString Then
                                question = LeftNbr.ToString & " x ? = " & (LeftNbr * RightNbr).ToString
                                solution = RightNbr
                            Else
                                If PileOuFace() = 0 Then
                                    question = LeftNbr.ToString & " x " & RightNbr.ToString & " ="
                                    solution = LeftNbr * RightNbr
                                Else
                                    question = LeftNbr.ToString & " x ? = " & (LeftNbr * RightNbr).ToString
                                    solution = RightNbr
                                End If
                            End If
                        End If

                        'Dizaines#######################
                    Case Variante.Dizaines.ToString
                        If m_Inversed = Inversed.Jamais.ToString Then
                            ' 7 and 4 give "70 x 4 =" with solution 280.
                            question = (LeftNbr * 10).ToString & " x " & RightNbr.ToString & " ="
                            solution = (LeftNbr * 10) * RightNbr
                        Else
                            If m_Inversed = Inversed.Toujours.ToString Then
                                question = (LeftNbr * 10).ToString & " x ? = " & ((LeftNbr * 10) * RightNbr).ToString
                                solution = RightNbr
                            Else
                                If PileOuFace() = 0 Then
                                    question = (LeftNbr * 10).ToString & " x " & RightNbr.ToString & " ="
                                    solution = ((LeftNbr * 10) * RightNbr)
                                Else
                                    question = (LeftNbr * 10).ToString & " x ? = " & ((LeftNbr * 10) * RightNbr).ToString
                                    solution = RightNbr
                                End If
                            End If
                        End If

                        'Centaines######################
                    Case Variante.Centaines.ToString
                        If m_Inversed = Inversed.Jamais.ToString Then
                            question = (LeftNbr * 10).ToString & " x " & (RightNbr * 10).ToString & " ="
                            ' 7 and 4 give "70 x 40 =" with solution 2800, and the inverse "70 x ?
                            ' = 2800" expects 40.
                            solution = ((LeftNbr * 10) * (RightNbr * 10))
                        Else
                            If m_Inversed = Inversed.Toujours.ToString Then
                                question = (LeftNbr * 10).ToString & " x ? = " & ((LeftNbr * 10) * (RightNbr * 10)).ToString
                                solution = RightNbr * 10
                            Else
                                If PileOuFace() = 0 Then
                                    question = (LeftNbr * 10).ToString & " x " & (RightNbr * 10).ToString & " ="
                                    solution = ((LeftNbr * 10) * (RightNbr * 10))
                                Else
                                    question = (LeftNbr * 10).ToString & " x ? = " & ((LeftNbr * 10) * (RightNbr * 10)).ToString
                                    solution = RightNbr * 10
                                End If
                            End If
                        End If
                End Select
        End Select

        ' Index 0 holds the question text and index 1 the Integer solution; ShowNextExpression
        ' reads them in that order.
        answerPair.Add(question)
        answerPair.Add(solution)

        Return answerPair
    End Function

    '
    ' #################################################
    ' Pile ou face ?
    ' Détermine la position des facteurs et l'oppération à effectuer.
    Public Function PileOuFace() As Integer
        ' Initialize the random-number generator.
        Randomize()
        ' Generate random value 0 or 1.
        Return CInt(Int(2 * Rnd()))
    End Function


    ' ###################################################
    ' Ouvre avec le logiciel associé à l'extension de la cible
    Private Sub Show_Document(fileName As String)
        Dim documentProcess As System.Diagnostics.Process = Nothing
        Try
            ' fileName is relative, so it is looked up in the current working directory; a missing
            ' file does nothing.
            If My.Computer.FileSystem.FileExists(fileName) Then
                'Ouverture des fichiers avec l'application par défaut associée
                documentProcess = System.Diagnostics.Process.Start(fileName)
                ' Dispose releases only this Process object; the application that opened the file
                ' keeps running. The empty Catch discards any exception, including a failed
                ' launch.
                documentProcess.Dispose()
            End If
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "Practice Set"

    '++++++++++++++++++++++++++++++++++++
    Private Sub StartPracticeSet()

        ' The counters are reset and the set is rebuilt on each start, so settings changed between
        ' runs take effect.
        m_practiceSet.Clear()
        m_practiceSetIndex = 0
        m_totalCorrect = 0
        m_totalQuestions = 0
        'Génération du set de questions
        Try
            ' One pair per table and per operand from 0 to m_Amplitude. Tables {2, 5} with
            ' amplitude 3 give 8 pairs, {2,0} through {5,3}, in table order unless shuffled.
            For i As Integer = 0 To m_TablesRetenues.Count - 1
                For j As Integer = 0 To m_Amplitude
                    'Génère les questions avec leur soluce
                    m_practiceSet.Add({m_TablesRetenues(i), j})
                Next
            Next
            If m_Aleatoire = True Then
                Commun.RandomizeList(m_practiceSet)
            End If
            ' A limited run always shuffles, even after the m_Aleatoire shuffle, then keeps the
            ' first m_NbQuest pairs as a random sample of the full set.
            If m_Limited Then
                Commun.RandomizeList(m_practiceSet)
                Dim holdArray As New List(Of Integer())
                ' If m_NbQuest exceeds the number of pairs, indexing throws before the
                ' reassignment; the Catch reports it and the full set is kept.
                For i As Integer = 0 To m_NbQuest - 1
                    holdArray.Add(m_practiceSet(i))
                Next
                m_practiceSet = holdArray
            End If
        Catch ex As Exception
            MsgBox("Problème pour créer m_practiceSet." & vbCrLf & ex.Message)
        End Try

        'le reste
        TestProgress.Minimum = 0
        ' The bar spans one unit per question; repeated wrong answers raise Maximum later.
        TestProgress.Maximum = m_practiceSet.Count
        TestProgress.Value = 0

        'Turn off controls for settings
        GroupBoxReglages.Enabled = False

        BtnGo.Text = "&Stop"

        TSSLblState.Text = "Question n°0 sur " & m_practiceSet.Count.ToString
        TSSLblScore.Text = "Score : " & m_totalCorrect & " / " & m_totalQuestions

        LblCorrect.Text = ""
        LblCorrect.ForeColor = Color.Black
        LblSoluce.Text = ""
        LblSoluce.ForeColor = Color.Black
        LblCorrect.Visible = False
        LblSoluce.Visible = False
        PictureBoxSmiley.Visible = False

        ' TpsEstime works in milliseconds, hence × 1000 on the settings, which are in seconds.
        If m_Manuel Then
            TSSLblEstimatedTps.Text = "Tu as le temps que tu veux !"
        Else
            TSSLblEstimatedTps.Text = "Estimation du temps nécessaire à la réalisation de l'exercice : " &
            TpsEstime(m_practiceSet.Count, m_countDownTime * 1000, m_FeedBackDelay * 1000)
        End If

        ' During a run BtnAnswer is the AcceptButton, so Enter submits an answer; BtnGo_Click also
        ' reads AcceptButton to choose between starting and stopping.
        AcceptButton = BtnAnswer

        Try
            ShowNextExpression()
        Catch ex As Exception
            MsgBox("Problème avec ShowNextExpression depuis StartPracticeSet." & vbCrLf &
                   ex.Message)
        End Try
    End Sub

    '++++++++++++++++++++++++++++++++++++
    Private Sub StopPracticeSet()

        ' Runs when the set is exhausted or when Stop is clicked. It halts the countdown, makes Go
        ' the AcceptButton again, re-enables the settings and shows the score.
        LabelCountDownTimer.Visible = False
        CountDownTimer.Enabled = False

        BtnAnswer.Enabled = False
        TxtBxAnswer.Enabled = False
        TxtBxAnswer.Text = ""

        BtnGo.Text = "&Go!"
        AcceptButton = BtnGo

        GroupBoxReglages.Enabled = True

        LblCorrect.Text = ""
        LblCorrect.ForeColor = Color.BlueViolet
        LblSoluce.Text = ""
        LblSoluce.ForeColor = Color.BlueViolet

        LblQuestion.Text = ""


        ' m_totalQuestions counts a question when it is shown, so on normal completion it equals
        ' the set size. A smaller value means Stop was clicked on a shown but unanswered question,
        ' since BtnGo is disabled during feedback, and that question is taken back.
        If m_totalQuestions < m_practiceSet.Count Then m_totalQuestions -= 1

        If m_totalQuestions > 0 Then
            Dim Note As Integer
            'Selon % ou sur 20?
            If My.Settings.Note = True Then
                ' The note is taken against the full set size, not the number answered: 17 right
                ' out of 20 gives 17 / 20 on the /20 scale or 85 % on the percent scale. CInt
                ' rounds halves to even.
                Note = CInt((m_totalCorrect / m_practiceSet.Count) * 20)
                LblSoluce.Text = "Score: " & Note & " / 20"
            Else
                Note = CInt((m_totalCorrect / m_practiceSet.Count) * 100)
                LblSoluce.Text = "Score: " & Note & "%"
            End If

            ' After an early stop with every answered question right, correct equals questions but
            ' stays below the set size, so neither branch fills the comment. For example, 10 right
            ' out of 20 shows 50 % with no smiley.
            If m_totalCorrect < m_totalQuestions Then
                LblCorrect.Text = " ("
                If m_totalQuestions - m_totalCorrect = 1 Then
                    LblCorrect.Text &= "1 erreur)"
                    PictureBoxSmiley.Image = My.Resources.smile
                    PictureBoxSmiley.Visible = True
                Else
                    ' On the /20 scale a note above 15 earns the ok image. A note of 15 or below
                    ' falls through to the > 50 test, which a /20 note cannot pass, so it gets the
                    ' sad image. On the percent scale the cut-off is 50.
                    If My.Settings.Note = True And Note > 15 Then
                        LblCorrect.Text &= (m_totalQuestions - m_totalCorrect) & " erreurs)"
                        PictureBoxSmiley.Image = My.Resources.ok
                        PictureBoxSmiley.Visible = True
                    Else
                        If Note > 50 Then
                            LblCorrect.Text &= (m_totalQuestions - m_totalCorrect) & " erreurs)"
                            PictureBoxSmiley.Image = My.Resources.ok
                            PictureBoxSmiley.Visible = True
                        Else
                            LblCorrect.Text &= (m_totalQuestions - m_totalCorrect) & " erreurs)"
                            PictureBoxSmiley.Image = My.Resources.sad
                            PictureBoxSmiley.Visible = True
                        End If
                    End If
                End If
            Else
                'Correct == Question : Excellent !
                If m_totalCorrect >= m_practiceSet.Count Then
                    Try
                        PlaySoundExcellent()
                    Catch ex As Exception
                        MsgBox("Problème pour jouer son wave depuis StopPracticeSet." & vbCrLf & ex.Message)
                    End Try
                    LblCorrect.Text = "Excellent !"
                    PictureBoxSmiley.Image = My.Resources.excellent1
                    PictureBoxSmiley.Visible = True
                End If
            End If
        End If
        LblSoluce.Visible = True
        LblCorrect.Visible = True

    End Sub

    '++++++++++++++++++++++++++++++++++++
    Private Sub ShowNextExpression()
        ' Re-enables the inputs that BtnAnswer_Click disabled during feedback, then either ends
        ' the run or shows the pair at m_practiceSetIndex.
        TxtBxAnswer.Enabled = True
        BtnAnswer.Enabled = True
        BtnGo.Enabled = True
        LblCorrect.Visible = False
        LblSoluce.Visible = False

        ' Ending the run here, rather than in BtnAnswer_Click, lets the last feedback pause run
        ' before the score appears.
        If m_practiceSetIndex >= m_practiceSet.Count Then
            StopPracticeSet()
            Exit Sub
        End If

        Dim tmpAnswerPair As New List(Of Object)
        Try
            tmpAnswerPair = BuildQuestAnswerPair(m_practiceSet(m_practiceSetIndex)(0), m_practiceSet(m_practiceSetIndex)(1))
        Catch ex As Exception
            MsgBox("Problème avec BuildQuestAnswerPair depuis ShowNextExpression." & vbCrLf &
                   ex.Message)
        End Try

        ' If BuildQuestAnswerPair failed, the list is empty and Item(0) throws out of this method.
        m_LaQuestion = tmpAnswerPair.Item(0)
        m_LaSoluce = tmpAnswerPair.Item(1)

        LblQuestion.Text = m_LaQuestion
        ' The solution sits in the hidden LblSoluce until BtnAnswer_Click replaces the text and
        ' shows it.
        LblSoluce.Text = m_LaSoluce

        ' The index now points past the displayed pair, which is why BtnAnswer_Click uses
        ' m_practiceSetIndex - 1 to repeat a question.
        m_practiceSetIndex += 1
        m_totalQuestions += 1
        TSSLblState.Text = "Question n°" & m_practiceSetIndex & " sur " & m_practiceSet.Count.ToString
        TxtBxAnswer.Text = ""
        TxtBxAnswer.Focus()

        If m_Manuel Then
            'Stoppe le compte à rebours, au cas où...
            CountDownTimer.Enabled = False
        Else
            'Initialise le compte à rebours
            m_countDownIndex = m_countDownTime
            ' BtnAnswer_Click stopped the timer, so enabling it here starts a fresh 1 s interval
            ' from the full time.
            CountDownTimer.Enabled = True
            LabelCountDownTimer.Text = m_countDownTime
            LabelCountDownTimer.Visible = True
        End If
    End Sub

    Private Sub NextExpressionDelay_Elapsed(sender As Object, e As System.Timers.ElapsedEventArgs) Handles NextExpressionDelay.Elapsed
        Try
            ' System.Timers.Timer raises Elapsed on a thread-pool thread, and Invoke runs
            ' ShowNextExpression on the UI thread that owns the controls.
            Me.Invoke(New MethodInvoker(AddressOf ShowNextExpression))
        Catch ex As Exception
            MsgBox("Problème avec m_nextExpressionDelay.Elapsed" & vbCrLf & ex.Message)
        End Try
    End Sub
    '++++++++++++++++++++++++++++++++++++
    Private Sub CountDownTimer_Elapsed(sender As Object, e As System.Timers.ElapsedEventArgs) Handles CountDownTimer.Elapsed
        Try
            Me.Invoke(New MethodInvoker(AddressOf DecrementCountDown))
        Catch ex As Exception
            MsgBox("Problème avec m_countDownTimer.Elapsed" & vbCrLf & ex.Message)
        End Try
    End Sub
    '++++++++++++++++++++++++++++++++++++
    Private Sub DecrementCountDown()
        ' Runs once per tick: with 5 s the label shows 4, 3, 2, 1, 0, and the answer is submitted
        ' on the fifth tick.
        m_countDownIndex -= 1
        LabelCountDownTimer.Text = m_countDownIndex.ToString
        If m_countDownIndex <= 0 Then
            If String.IsNullOrEmpty(TxtBxAnswer.Text) Then
                ' BtnAnswer_Click refuses an empty box; a numeric placeholder makes it accept the
                ' timed-out question, and it scores the placeholder as an error.
                TxtBxAnswer.Text = "00000"
            End If
            Try
                ' Calling the click handler directly reuses its scoring, and an accepted answer
                ' stops CountDownTimer.
                BtnAnswer_Click(Nothing, Nothing)
            Catch ex As Exception
                MsgBox("Problème avec DecrementCountDown." & vbCrLf & ex.Message)
            End Try
        End If
    End Sub
#End Region

#Region "Menu et Boutons"

    Private Sub QuitterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QuitterToolStripMenuItem.Click
        MyBase.Dispose()
        Me.Close()
    End Sub
    '++++++++++++++++++++++++++++++++++++++
    Private Sub BtnGo_Click(sender As Object, e As EventArgs) Handles BtnGo.Click
        ' AcceptButton doubles as the run state: it is BtnGo while idle and BtnAnswer during a
        ' run, when this same button acts as Stop.
        If AcceptButton Is BtnGo Then
            'est ce effectivement le bon bouton ? BtnGo ou Stop ?
            If m_TablesRetenues.Count >= 1 Then
                Try
                    StartPracticeSet()
                Catch ex As Exception
                    MsgBox("Problème avec StartPracticeSet depuis BtnGo_Click." & vbCrLf &
                           ex.Message)
                End Try
            Else
                MsgBox("Tu n'as choisi aucune table !", , "ATTENTION")
            End If
        Else
            Try
                StopPracticeSet()
            Catch ex As Exception
                MsgBox("Problème avec StopPracticeSet depuis BtnGo_Click." & vbCrLf &
                           ex.Message)
            End Try
        End If
    End Sub
    '++++++++++++++++++++++++++++++++++++++
    Private Sub BtnAnswer_Click(sender As Object, e As EventArgs) Handles BtnAnswer.Click
        ' The trimmed text must be non-empty and pass IsNumeric; otherwise focus goes back to the
        ' box and nothing else changes.
        TxtBxAnswer.Text = Trim(TxtBxAnswer.Text)
        If Not String.IsNullOrEmpty(TxtBxAnswer.Text) AndAlso IsNumeric(TxtBxAnswer.Text) Then
            'réponse non vide et nombre
            'pendant le feedback, ne stoppe pas le travail
            TxtBxAnswer.Enabled = False
            BtnAnswer.Enabled = False
            BtnGo.Enabled = False

            ' The countdown is stopped at once so it cannot submit again during the feedback
            ' pause.
            LabelCountDownTimer.Visible = False
            CountDownTimer.Enabled = False

            'progress bar
            Try
                ' Advances by the bar's Step value toward a Maximum equal to the current set size.
                TestProgress.PerformStep()
            Catch ex As Exception
                MsgBox("Problème avec la ProgressBar." & vbCrLf &
                       ex.Message)
            End Try


            Try
                ' Parsed once to validate before comparing. AllowThousands accepts digits grouped
                ' with the current culture's thousands separator. An answer it refuses, such as a
                ' negative or decimal number, gets the placeholder and is scored as an error.
                Integer.Parse(TxtBxAnswer.Text, System.Globalization.NumberStyles.AllowThousands)
            Catch ex As Exception
                MsgBox("Problème avec la conversion du textBox." & vbCrLf &
                       ex.Message)
                TxtBxAnswer.Text = "00000"
            End Try

            ' Checking the placeholder first skips the second parse, so a refused or timed-out
            ' answer is wrong without re-parsing. m_LaSoluce is stored as text, hence CInt.
            If TxtBxAnswer.Text <> "00000" AndAlso Integer.Parse(TxtBxAnswer.Text, System.Globalization.NumberStyles.AllowThousands) = CInt(m_LaSoluce) Then
                m_totalCorrect += 1
                LblCorrect.ForeColor = Color.Green
                LblCorrect.Text = "C'est exact."
                LblCorrect.Visible = True
                LblSoluce.ForeColor = Color.Green
                LblSoluce.Text = "La réponse était : " & m_LaSoluce
                LblSoluce.Visible = True
                ' Converts the feedback delay from seconds to the timer's milliseconds, so 2 gives
                ' a 2000 ms pause before the next question.
                NextExpressionDelay.Interval = m_FeedBackDelay * 1000
                Try
                    'Joue un son à chaque réponse
                    If m_Son Then
                        PlaySoundGagne()
                    End If

                Catch ex As Exception
                    MsgBox("Impossible de jouer le son wave." & vbCrLf &
                       ex.Message)
                End Try
            Else 'mauvaise réponse

                m_totalErreurs += 1
                LblCorrect.ForeColor = Color.Red
                LblCorrect.Text = "C'est faux !"
                LblCorrect.Visible = True
                LblSoluce.ForeColor = Color.Red
                LblSoluce.Text = "La réponse était : " & m_LaSoluce
                LblSoluce.Visible = True
                NextExpressionDelay.Interval = m_FeedBackDelay * 1000
                'Répète la question ?
                If chkbxRepeatQuestion.Checked Then
                    ' ShowNextExpression has already advanced the index, so index - 1 is the pair
                    ' just answered. A copy goes to the end of the set, which lengthens the run by
                    ' one question.
                    m_practiceSet.Add({m_practiceSet(m_practiceSetIndex - 1)(0), m_practiceSet(m_practiceSetIndex - 1)(1)})
                    TestProgress.Maximum = m_practiceSet.Count
                End If

                'mise à jour du nombre de questions et du temps estimé
                If Not m_Manuel Then
                    TSSLblEstimatedTps.Text = "Estimation du temps nécessaire à la réalisation de l'exercice : " &
                    TpsEstime(m_practiceSet.Count, m_countDownTime * 1000, m_FeedBackDelay * 1000)
                End If

                Try
                    'Joue un son à chaque réponse
                    If m_Son Then
                        PlaySoundPerdu()
                    End If
                Catch ex As Exception
                    MsgBox("Impossible de jouer le son wave." & vbCrLf &
                       ex.Message)
                End Try
            End If

            ' The denominator counts the questions shown so far, including this one.
            TSSLblScore.Text = "Score : " & m_totalCorrect & " / " & m_totalQuestions
            Try
                ' Starts the one-shot pause; when it elapses, ShowNextExpression runs on the UI
                ' thread and re-enables the inputs.
                NextExpressionDelay.Enabled = True
            Catch ex As Exception
                MsgBox("Impossible de générer l'expression suivante depuis BtnAnswer_Click." & vbCrLf &
                       ex.Message)
            End Try
        Else
            'si la réponse est vide, on n'envoie pas
            TxtBxAnswer.Focus()
        End If
    End Sub
    '++++++++++++++++++++++++++++++++++++++
    Private Sub AProposToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AProposToolStripMenuItem.Click
        Try
            ' ShowDialog on the default instance blocks this form until the About box closes.
            Frm_About.ShowDialog()
        Catch ex As Exception
            MsgBox("Impossible d'ouvrir la fenêtre." & vbCrLf &
                   ex.Message)
        End Try
    End Sub

    Private Sub Frm_main_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            ' Shown fires after Load, so m_Son already holds the restored setting.
            If m_Son Then
                PlaySoundWelcome()
            End If
        Catch ex As Exception
            MsgBox("Impossible de jouer le son wave." & vbCrLf &
               ex.Message)
        End Try
    End Sub

    Private Sub ImprimerUneGrilleXToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImprimerUneGrilleXToolStripMenuItem.Click
        Show_Document("grille_multiplications.pdf")
    End Sub

    Private Sub ImprimerUneGrilleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImprimerUneGrilleToolStripMenuItem.Click
        Show_Document("grille_additions.pdf")
    End Sub

#End Region
End Class
