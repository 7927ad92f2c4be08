<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_main
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_main))
        Me.GroupBoxReglages = New System.Windows.Forms.GroupBox()
        Me.chkbxRepeatQuestion = New System.Windows.Forms.CheckBox()
        Me.grpbxItemsLimited = New System.Windows.Forms.GroupBox()
        Me.lblItemsLimited = New System.Windows.Forms.Label()
        Me.chkbxItemsLimited = New System.Windows.Forms.CheckBox()
        Me.ChckBxPerCent = New System.Windows.Forms.CheckBox()
        Me.GrpBxSon = New System.Windows.Forms.GroupBox()
        Me.RadBtnSonNon = New System.Windows.Forms.RadioButton()
        Me.RadBtnSonOui = New System.Windows.Forms.RadioButton()
        Me.GroupBoxVariantes = New System.Windows.Forms.GroupBox()
        Me.CheckBoxX100 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxX10 = New System.Windows.Forms.CheckBox()
        Me.GroupBoxProposition = New System.Windows.Forms.GroupBox()
        Me.rdBtnToujours = New System.Windows.Forms.RadioButton()
        Me.rdBtnJamais = New System.Windows.Forms.RadioButton()
        Me.rdBtnPossible = New System.Windows.Forms.RadioButton()
        Me.GroupBoxDureeFeedBack = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NupDwnFeedBack = New System.Windows.Forms.NumericUpDown()
        Me.GroupBoxAlea = New System.Windows.Forms.GroupBox()
        Me.RadBtnAleaNon = New System.Windows.Forms.RadioButton()
        Me.RadBtnAleaOui = New System.Windows.Forms.RadioButton()
        Me.GrpBxTables = New System.Windows.Forms.GroupBox()
        Me.PanelChkBx = New System.Windows.Forms.Panel()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxAll = New System.Windows.Forms.CheckBox()
        Me.GrpBxAmplitude = New System.Windows.Forms.GroupBox()
        Me.NupDwnAmplitude = New System.Windows.Forms.NumericUpDown()
        Me.GrpBxQuestionSpeed = New System.Windows.Forms.GroupBox()
        Me.CheckBoxManuel = New System.Windows.Forms.CheckBox()
        Me.Lbl1 = New System.Windows.Forms.Label()
        Me.NupDwnQuestSpeed = New System.Windows.Forms.NumericUpDown()
        Me.GrpBxType = New System.Windows.Forms.GroupBox()
        Me.RdBtnMult = New System.Windows.Forms.RadioButton()
        Me.RdBtnAdd = New System.Windows.Forms.RadioButton()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FichierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImprimerUneGrilleXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImprimerUneGrilleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AProposToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.TSSLblScore = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TSSLblState = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TSSLblEstimatedTps = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BtnAnswer = New System.Windows.Forms.Button()
        Me.BtnGo = New System.Windows.Forms.Button()
        Me.LblQuestion = New System.Windows.Forms.Label()
        Me.TestProgress = New System.Windows.Forms.ProgressBar()
        Me.pctbxGarralio = New System.Windows.Forms.PictureBox()
        Me.GroupBoxExercice = New System.Windows.Forms.GroupBox()
        Me.GrpBxFeedBack = New System.Windows.Forms.GroupBox()
        Me.PictureBoxSmiley = New System.Windows.Forms.PictureBox()
        Me.LblCorrect = New System.Windows.Forms.Label()
        Me.LblSoluce = New System.Windows.Forms.Label()
        Me.LabelCountDownTimer = New System.Windows.Forms.Label()
        Me.TxtBxAnswer = New ExtendedTextbox()
        Me.exttxbxNbreItemsLimited = New ExtendedTextbox()
        Me.GroupBoxReglages.SuspendLayout()
        Me.grpbxItemsLimited.SuspendLayout()
        Me.GrpBxSon.SuspendLayout()
        Me.GroupBoxVariantes.SuspendLayout()
        Me.GroupBoxProposition.SuspendLayout()
        Me.GroupBoxDureeFeedBack.SuspendLayout()
        CType(Me.NupDwnFeedBack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxAlea.SuspendLayout()
        Me.GrpBxTables.SuspendLayout()
        Me.PanelChkBx.SuspendLayout()
        Me.GrpBxAmplitude.SuspendLayout()
        CType(Me.NupDwnAmplitude, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpBxQuestionSpeed.SuspendLayout()
        CType(Me.NupDwnQuestSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpBxType.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.pctbxGarralio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxExercice.SuspendLayout()
        Me.GrpBxFeedBack.SuspendLayout()
        CType(Me.PictureBoxSmiley, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBoxReglages
        '
        Me.GroupBoxReglages.BackColor = System.Drawing.Color.YellowGreen
        Me.GroupBoxReglages.Controls.Add(Me.chkbxRepeatQuestion)
        Me.GroupBoxReglages.Controls.Add(Me.grpbxItemsLimited)
        Me.GroupBoxReglages.Controls.Add(Me.ChckBxPerCent)
        Me.GroupBoxReglages.Controls.Add(Me.GrpBxSon)
        Me.GroupBoxReglages.Controls.Add(Me.GroupBoxVariantes)
        Me.GroupBoxReglages.Controls.Add(Me.GroupBoxProposition)
        Me.GroupBoxReglages.Controls.Add(Me.GroupBoxDureeFeedBack)
        Me.GroupBoxReglages.Controls.Add(Me.GroupBoxAlea)
        Me.GroupBoxReglages.Controls.Add(Me.GrpBxTables)
        Me.GroupBoxReglages.Controls.Add(Me.GrpBxAmplitude)
        Me.GroupBoxReglages.Controls.Add(Me.GrpBxQuestionSpeed)
        Me.GroupBoxReglages.Controls.Add(Me.GrpBxType)
        Me.GroupBoxReglages.Location = New System.Drawing.Point(7, 30)
        Me.GroupBoxReglages.Name = "GroupBoxReglages"
        Me.GroupBoxReglages.Size = New System.Drawing.Size(252, 529)
        Me.GroupBoxReglages.TabIndex = 10
        Me.GroupBoxReglages.TabStop = False
        Me.GroupBoxReglages.Text = "Réglages :"
        '
        'chkbxRepeatQuestion
        '
        Me.chkbxRepeatQuestion.AutoSize = True
        Me.chkbxRepeatQuestion.Checked = True
        Me.chkbxRepeatQuestion.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbxRepeatQuestion.Location = New System.Drawing.Point(27, 489)
        Me.chkbxRepeatQuestion.MaximumSize = New System.Drawing.Size(228, 0)
        Me.chkbxRepeatQuestion.Name = "chkbxRepeatQuestion"
        Me.chkbxRepeatQuestion.Size = New System.Drawing.Size(198, 0)
        Me.chkbxRepeatQuestion.TabIndex = 21
        Me.chkbxRepeatQuestion.Text = "Reproposer les questions auxquelles" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " j'ai mal répondu."
        Me.chkbxRepeatQuestion.UseVisualStyleBackColor = True
        '
        'grpbxItemsLimited
        '
        Me.grpbxItemsLimited.Controls.Add(Me.lblItemsLimited)
        Me.grpbxItemsLimited.Controls.Add(Me.exttxbxNbreItemsLimited)
        Me.grpbxItemsLimited.Controls.Add(Me.chkbxItemsLimited)
        Me.grpbxItemsLimited.Enabled = False
        Me.grpbxItemsLimited.Location = New System.Drawing.Point(12, 435)
        Me.grpbxItemsLimited.Name = "grpbxItemsLimited"
        Me.grpbxItemsLimited.Size = New System.Drawing.Size(228, 46)
        Me.grpbxItemsLimited.TabIndex = 20
        Me.grpbxItemsLimited.TabStop = False
        Me.grpbxItemsLimited.Text = "Limiter le nombre des questions :"
        Me.ToolTip1.SetToolTip(Me.grpbxItemsLimited, "Un set de questions sera créé aléatoirement parmi les tables choisies.")
        '
        'lblItemsLimited
        '
        Me.lblItemsLimited.AutoSize = True
        Me.lblItemsLimited.Location = New System.Drawing.Point(113, 22)
        Me.lblItemsLimited.Name = "lblItemsLimited"
        Me.lblItemsLimited.Size = New System.Drawing.Size(49, 13)
        Me.lblItemsLimited.TabIndex = 24
        Me.lblItemsLimited.Text = ".............."
        '
        'chkbxItemsLimited
        '
        Me.chkbxItemsLimited.AutoSize = True
        Me.chkbxItemsLimited.Location = New System.Drawing.Point(11, 21)
        Me.chkbxItemsLimited.Name = "chkbxItemsLimited"
        Me.chkbxItemsLimited.Size = New System.Drawing.Size(81, 17)
        Me.chkbxItemsLimited.TabIndex = 22
        Me.chkbxItemsLimited.Text = "En générer "
        Me.chkbxItemsLimited.UseVisualStyleBackColor = True
        '
        'ChckBxPerCent
        '
        Me.ChckBxPerCent.AutoSize = True
        Me.ChckBxPerCent.Checked = My.MySettings.Default.Note
        Me.ChckBxPerCent.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChckBxPerCent.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Note", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ChckBxPerCent.Location = New System.Drawing.Point(160, 403)
        Me.ChckBxPerCent.Name = "ChckBxPerCent"
        Me.ChckBxPerCent.Size = New System.Drawing.Size(86, 17)
        Me.ChckBxPerCent.TabIndex = 19
        Me.ChckBxPerCent.Text = "Score sur 20"
        Me.ToolTip1.SetToolTip(Me.ChckBxPerCent, "Tu peux avoir ton résultat sur 20 ou en %.")
        Me.ChckBxPerCent.UseVisualStyleBackColor = True
        '
        'GrpBxSon
        '
        Me.GrpBxSon.Controls.Add(Me.RadBtnSonNon)
        Me.GrpBxSon.Controls.Add(Me.RadBtnSonOui)
        Me.GrpBxSon.Location = New System.Drawing.Point(12, 299)
        Me.GrpBxSon.Name = "GrpBxSon"
        Me.GrpBxSon.Size = New System.Drawing.Size(110, 36)
        Me.GrpBxSon.TabIndex = 13
        Me.GrpBxSon.TabStop = False
        Me.GrpBxSon.Text = "Son :"
        Me.ToolTip1.SetToolTip(Me.GrpBxSon, "Il y aura un retour sonore, si tu le souhaites.")
        '
        'RadBtnSonNon
        '
        Me.RadBtnSonNon.AutoSize = True
        Me.RadBtnSonNon.Checked = True
        Me.RadBtnSonNon.Location = New System.Drawing.Point(57, 12)
        Me.RadBtnSonNon.Name = "RadBtnSonNon"
        Me.RadBtnSonNon.Size = New System.Drawing.Size(45, 17)
        Me.RadBtnSonNon.TabIndex = 1
        Me.RadBtnSonNon.TabStop = True
        Me.RadBtnSonNon.Text = "Non"
        Me.RadBtnSonNon.UseVisualStyleBackColor = True
        '
        'RadBtnSonOui
        '
        Me.RadBtnSonOui.AutoSize = True
        Me.RadBtnSonOui.Location = New System.Drawing.Point(8, 12)
        Me.RadBtnSonOui.Name = "RadBtnSonOui"
        Me.RadBtnSonOui.Size = New System.Drawing.Size(41, 17)
        Me.RadBtnSonOui.TabIndex = 0
        Me.RadBtnSonOui.Text = "Oui"
        Me.RadBtnSonOui.UseVisualStyleBackColor = True
        '
        'GroupBoxVariantes
        '
        Me.GroupBoxVariantes.Controls.Add(Me.CheckBoxX100)
        Me.GroupBoxVariantes.Controls.Add(Me.CheckBoxX10)
        Me.GroupBoxVariantes.Location = New System.Drawing.Point(12, 383)
        Me.GroupBoxVariantes.Name = "GroupBoxVariantes"
        Me.GroupBoxVariantes.Size = New System.Drawing.Size(142, 46)
        Me.GroupBoxVariantes.TabIndex = 18
        Me.GroupBoxVariantes.TabStop = False
        Me.GroupBoxVariantes.Text = "Variantes :"
        Me.ToolTip1.SetToolTip(Me.GroupBoxVariantes, "Ce sont des variantes des tables classiques avec des résultats 10 ou 100 fois plu" &
        "s grands.")
        '
        'CheckBoxX100
        '
        Me.CheckBoxX100.AutoSize = True
        Me.CheckBoxX100.Location = New System.Drawing.Point(75, 20)
        Me.CheckBoxX100.Name = "CheckBoxX100"
        Me.CheckBoxX100.Size = New System.Drawing.Size(63, 17)
        Me.CheckBoxX100.TabIndex = 1
        Me.CheckBoxX100.Tag = "Centaines"
        Me.CheckBoxX100.Text = "60 X 70"
        Me.CheckBoxX100.UseVisualStyleBackColor = True
        '
        'CheckBoxX10
        '
        Me.CheckBoxX10.AutoSize = True
        Me.CheckBoxX10.Location = New System.Drawing.Point(14, 20)
        Me.CheckBoxX10.Name = "CheckBoxX10"
        Me.CheckBoxX10.Size = New System.Drawing.Size(57, 17)
        Me.CheckBoxX10.TabIndex = 0
        Me.CheckBoxX10.Tag = "Dizaines"
        Me.CheckBoxX10.Text = "6 X 70"
        Me.CheckBoxX10.UseVisualStyleBackColor = True
        '
        'GroupBoxProposition
        '
        Me.GroupBoxProposition.Controls.Add(Me.rdBtnToujours)
        Me.GroupBoxProposition.Controls.Add(Me.rdBtnJamais)
        Me.GroupBoxProposition.Controls.Add(Me.rdBtnPossible)
        Me.GroupBoxProposition.Location = New System.Drawing.Point(12, 341)
        Me.GroupBoxProposition.Name = "GroupBoxProposition"
        Me.GroupBoxProposition.Size = New System.Drawing.Size(228, 36)
        Me.GroupBoxProposition.TabIndex = 17
        Me.GroupBoxProposition.TabStop = False
        Me.GroupBoxProposition.Text = "Proposition renversée :"
        Me.ToolTip1.SetToolTip(Me.GroupBoxProposition, "Une ""proposition renversée"", c'est une question du type :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Qu'est-ce qui fait 42 da" &
        "ns la table du 6 ?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Elle se présentera comme suit :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6 x ? = 42")
        '
        'rdBtnToujours
        '
        Me.rdBtnToujours.AutoSize = True
        Me.rdBtnToujours.Location = New System.Drawing.Point(152, 13)
        Me.rdBtnToujours.Name = "rdBtnToujours"
        Me.rdBtnToujours.Size = New System.Drawing.Size(66, 17)
        Me.rdBtnToujours.TabIndex = 2
        Me.rdBtnToujours.TabStop = True
        Me.rdBtnToujours.Text = "Toujours"
        Me.rdBtnToujours.UseVisualStyleBackColor = True
        '
        'rdBtnJamais
        '
        Me.rdBtnJamais.AutoSize = True
        Me.rdBtnJamais.Checked = True
        Me.rdBtnJamais.Location = New System.Drawing.Point(85, 13)
        Me.rdBtnJamais.Name = "rdBtnJamais"
        Me.rdBtnJamais.Size = New System.Drawing.Size(57, 17)
        Me.rdBtnJamais.TabIndex = 1
        Me.rdBtnJamais.TabStop = True
        Me.rdBtnJamais.Text = "Jamais"
        Me.rdBtnJamais.UseVisualStyleBackColor = True
        '
        'rdBtnPossible
        '
        Me.rdBtnPossible.AutoSize = True
        Me.rdBtnPossible.Location = New System.Drawing.Point(11, 13)
        Me.rdBtnPossible.Name = "rdBtnPossible"
        Me.rdBtnPossible.Size = New System.Drawing.Size(64, 17)
        Me.rdBtnPossible.TabIndex = 0
        Me.rdBtnPossible.TabStop = True
        Me.rdBtnPossible.Text = "Possible"
        Me.rdBtnPossible.UseVisualStyleBackColor = True
        '
        'GroupBoxDureeFeedBack
        '
        Me.GroupBoxDureeFeedBack.Controls.Add(Me.Label1)
        Me.GroupBoxDureeFeedBack.Controls.Add(Me.NupDwnFeedBack)
        Me.GroupBoxDureeFeedBack.Location = New System.Drawing.Point(129, 247)
        Me.GroupBoxDureeFeedBack.Name = "GroupBoxDureeFeedBack"
        Me.GroupBoxDureeFeedBack.Size = New System.Drawing.Size(110, 46)
        Me.GroupBoxDureeFeedBack.TabIndex = 16
        Me.GroupBoxDureeFeedBack.TabStop = False
        Me.GroupBoxDureeFeedBack.Text = "Feedback :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(68, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "sec."
        '
        'NupDwnFeedBack
        '
        Me.NupDwnFeedBack.Location = New System.Drawing.Point(17, 19)
        Me.NupDwnFeedBack.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NupDwnFeedBack.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NupDwnFeedBack.Name = "NupDwnFeedBack"
        Me.NupDwnFeedBack.Size = New System.Drawing.Size(45, 20)
        Me.NupDwnFeedBack.TabIndex = 0
        Me.NupDwnFeedBack.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NupDwnFeedBack, "Durée d'affichage de la correction.")
        Me.NupDwnFeedBack.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'GroupBoxAlea
        '
        Me.GroupBoxAlea.Controls.Add(Me.RadBtnAleaNon)
        Me.GroupBoxAlea.Controls.Add(Me.RadBtnAleaOui)
        Me.GroupBoxAlea.Location = New System.Drawing.Point(130, 299)
        Me.GroupBoxAlea.Name = "GroupBoxAlea"
        Me.GroupBoxAlea.Size = New System.Drawing.Size(110, 36)
        Me.GroupBoxAlea.TabIndex = 15
        Me.GroupBoxAlea.TabStop = False
        Me.GroupBoxAlea.Text = "Aléatoire :"
        Me.ToolTip1.SetToolTip(Me.GroupBoxAlea, "Les tables seront présentées dans l'ordre ou non.")
        '
        'RadBtnAleaNon
        '
        Me.RadBtnAleaNon.AutoSize = True
        Me.RadBtnAleaNon.Checked = True
        Me.RadBtnAleaNon.Location = New System.Drawing.Point(58, 12)
        Me.RadBtnAleaNon.Name = "RadBtnAleaNon"
        Me.RadBtnAleaNon.Size = New System.Drawing.Size(45, 17)
        Me.RadBtnAleaNon.TabIndex = 2
        Me.RadBtnAleaNon.TabStop = True
        Me.RadBtnAleaNon.Text = "Non"
        Me.RadBtnAleaNon.UseVisualStyleBackColor = True
        '
        'RadBtnAleaOui
        '
        Me.RadBtnAleaOui.AutoSize = True
        Me.RadBtnAleaOui.Location = New System.Drawing.Point(8, 12)
        Me.RadBtnAleaOui.Name = "RadBtnAleaOui"
        Me.RadBtnAleaOui.Size = New System.Drawing.Size(41, 17)
        Me.RadBtnAleaOui.TabIndex = 1
        Me.RadBtnAleaOui.Text = "Oui"
        Me.RadBtnAleaOui.UseVisualStyleBackColor = True
        '
        'GrpBxTables
        '
        Me.GrpBxTables.Controls.Add(Me.PanelChkBx)
        Me.GrpBxTables.Controls.Add(Me.CheckBoxAll)
        Me.GrpBxTables.Location = New System.Drawing.Point(12, 62)
        Me.GrpBxTables.Name = "GrpBxTables"
        Me.GrpBxTables.Size = New System.Drawing.Size(228, 127)
        Me.GrpBxTables.TabIndex = 14
        Me.GrpBxTables.TabStop = False
        Me.GrpBxTables.Text = "Choix des tables :"
        Me.ToolTip1.SetToolTip(Me.GrpBxTables, "Sélectionne les tables " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "que tu souhaites travailler " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "en cliquant sur" & _
                " les nombres.")
        '
        'PanelChkBx
        '
        Me.PanelChkBx.Controls.Add(Me.CheckBox15)
        Me.PanelChkBx.Controls.Add(Me.CheckBox14)
        Me.PanelChkBx.Controls.Add(Me.CheckBox13)
        Me.PanelChkBx.Controls.Add(Me.CheckBox12)
        Me.PanelChkBx.Controls.Add(Me.CheckBox11)
        Me.PanelChkBx.Controls.Add(Me.CheckBox10)
        Me.PanelChkBx.Controls.Add(Me.CheckBox9)
        Me.PanelChkBx.Controls.Add(Me.CheckBox8)
        Me.PanelChkBx.Controls.Add(Me.CheckBox7)
        Me.PanelChkBx.Controls.Add(Me.CheckBox6)
        Me.PanelChkBx.Controls.Add(Me.CheckBox5)
        Me.PanelChkBx.Controls.Add(Me.CheckBox4)
        Me.PanelChkBx.Controls.Add(Me.CheckBox3)
        Me.PanelChkBx.Controls.Add(Me.CheckBox2)
        Me.PanelChkBx.Controls.Add(Me.CheckBox1)
        Me.PanelChkBx.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelChkBx.Location = New System.Drawing.Point(3, 16)
        Me.PanelChkBx.Name = "PanelChkBx"
        Me.PanelChkBx.Size = New System.Drawing.Size(222, 76)
        Me.PanelChkBx.TabIndex = 18
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox15.Location = New System.Drawing.Point(178, 52)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox15.TabIndex = 29
        Me.CheckBox15.Text = "15"
        Me.ToolTip1.SetToolTip(Me.CheckBox15, "15")
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox14.Location = New System.Drawing.Point(134, 52)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox14.TabIndex = 28
        Me.CheckBox14.Text = "14"
        Me.ToolTip1.SetToolTip(Me.CheckBox14, "14")
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox13.Location = New System.Drawing.Point(90, 52)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox13.TabIndex = 27
        Me.CheckBox13.Text = "13"
        Me.ToolTip1.SetToolTip(Me.CheckBox13, "13")
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox12.Location = New System.Drawing.Point(46, 52)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox12.TabIndex = 26
        Me.CheckBox12.Text = "12"
        Me.ToolTip1.SetToolTip(Me.CheckBox12, "12")
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox11.Location = New System.Drawing.Point(2, 52)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox11.TabIndex = 25
        Me.CheckBox11.Text = "11"
        Me.ToolTip1.SetToolTip(Me.CheckBox11, "11")
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox10.Location = New System.Drawing.Point(178, 29)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox10.TabIndex = 24
        Me.CheckBox10.Text = "10"
        Me.ToolTip1.SetToolTip(Me.CheckBox10, "10")
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox9.Location = New System.Drawing.Point(140, 29)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(32, 17)
        Me.CheckBox9.TabIndex = 23
        Me.CheckBox9.Text = "9"
        Me.ToolTip1.SetToolTip(Me.CheckBox9, "9")
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox8.Location = New System.Drawing.Point(96, 29)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(32, 17)
        Me.CheckBox8.TabIndex = 22
        Me.CheckBox8.Text = "8"
        Me.ToolTip1.SetToolTip(Me.CheckBox8, "8")
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox7.Location = New System.Drawing.Point(52, 29)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(32, 17)
        Me.CheckBox7.TabIndex = 21
        Me.CheckBox7.Text = "7"
        Me.ToolTip1.SetToolTip(Me.CheckBox7, "7")
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox6.Location = New System.Drawing.Point(8, 29)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(32, 17)
        Me.CheckBox6.TabIndex = 20
        Me.CheckBox6.Text = "6"
        Me.ToolTip1.SetToolTip(Me.CheckBox6, "6")
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox5.Location = New System.Drawing.Point(184, 6)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(32, 17)
        Me.CheckBox5.TabIndex = 19
        Me.CheckBox5.Text = "5"
        Me.ToolTip1.SetToolTip(Me.CheckBox5, "5")
        Me.CheckBox5.UseVisualStyleBackColor = False
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox4.Location = New System.Drawing.Point(140, 6)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(32, 17)
        Me.CheckBox4.TabIndex = 18
        Me.CheckBox4.Text = "4"
        Me.ToolTip1.SetToolTip(Me.CheckBox4, "4")
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox3.Location = New System.Drawing.Point(96, 6)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(32, 17)
        Me.CheckBox3.TabIndex = 17
        Me.CheckBox3.Text = "3"
        Me.ToolTip1.SetToolTip(Me.CheckBox3, "3")
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox2.Location = New System.Drawing.Point(52, 6)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(32, 17)
        Me.CheckBox2.TabIndex = 16
        Me.CheckBox2.Text = "2"
        Me.ToolTip1.SetToolTip(Me.CheckBox2, "2")
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.CheckBox1.Location = New System.Drawing.Point(8, 6)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(32, 17)
        Me.CheckBox1.TabIndex = 15
        Me.CheckBox1.Text = "1"
        Me.ToolTip1.SetToolTip(Me.CheckBox1, "1")
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'CheckBoxAll
        '
        Me.CheckBoxAll.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxAll.AutoSize = True
        Me.CheckBoxAll.Location = New System.Drawing.Point(58, 98)
        Me.CheckBoxAll.Name = "CheckBoxAll"
        Me.CheckBoxAll.Size = New System.Drawing.Size(111, 23)
        Me.CheckBoxAll.TabIndex = 17
        Me.CheckBoxAll.Text = "Inverser la sélection"
        Me.ToolTip1.SetToolTip(Me.CheckBoxAll, "Si tu cliques, tu inverseras la sélection .")
        Me.CheckBoxAll.UseVisualStyleBackColor = True
        '
        'GrpBxAmplitude
        '
        Me.GrpBxAmplitude.Controls.Add(Me.NupDwnAmplitude)
        Me.GrpBxAmplitude.Location = New System.Drawing.Point(12, 247)
        Me.GrpBxAmplitude.Name = "GrpBxAmplitude"
        Me.GrpBxAmplitude.Size = New System.Drawing.Size(110, 46)
        Me.GrpBxAmplitude.TabIndex = 12
        Me.GrpBxAmplitude.TabStop = False
        Me.GrpBxAmplitude.Text = "Amplitude :"
        '
        'NupDwnAmplitude
        '
        Me.NupDwnAmplitude.Location = New System.Drawing.Point(25, 19)
        Me.NupDwnAmplitude.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NupDwnAmplitude.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NupDwnAmplitude.Name = "NupDwnAmplitude"
        Me.NupDwnAmplitude.Size = New System.Drawing.Size(50, 20)
        Me.NupDwnAmplitude.TabIndex = 0
        Me.NupDwnAmplitude.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NupDwnAmplitude, "L'amplitude, c'est la taille de la table. Le maximum est 15.")
        Me.NupDwnAmplitude.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'GrpBxQuestionSpeed
        '
        Me.GrpBxQuestionSpeed.Controls.Add(Me.CheckBoxManuel)
        Me.GrpBxQuestionSpeed.Controls.Add(Me.Lbl1)
        Me.GrpBxQuestionSpeed.Controls.Add(Me.NupDwnQuestSpeed)
        Me.GrpBxQuestionSpeed.Location = New System.Drawing.Point(12, 195)
        Me.GrpBxQuestionSpeed.Name = "GrpBxQuestionSpeed"
        Me.GrpBxQuestionSpeed.Size = New System.Drawing.Size(228, 46)
        Me.GrpBxQuestionSpeed.TabIndex = 11
        Me.GrpBxQuestionSpeed.TabStop = False
        Me.GrpBxQuestionSpeed.Text = "Vitesse de défilement  des questions :"
        Me.ToolTip1.SetToolTip(Me.GrpBxQuestionSpeed, "Le défilement des questions peut être automatique." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tu peux régler la vitesse de d" &
        "éfilement des questions.")
        '
        'CheckBoxManuel
        '
        Me.CheckBoxManuel.AutoSize = True
        Me.CheckBoxManuel.Location = New System.Drawing.Point(19, 21)
        Me.CheckBoxManuel.Name = "CheckBoxManuel"
        Me.CheckBoxManuel.Size = New System.Drawing.Size(61, 17)
        Me.CheckBoxManuel.TabIndex = 2
        Me.CheckBoxManuel.Text = "Manuel"
        Me.ToolTip1.SetToolTip(Me.CheckBoxManuel, "En cochant cette case, c'est toi qui déclenchera manuellement les questions.")
        Me.CheckBoxManuel.UseVisualStyleBackColor = True
        '
        'Lbl1
        '
        Me.Lbl1.AutoSize = True
        Me.Lbl1.Location = New System.Drawing.Point(158, 22)
        Me.Lbl1.Name = "Lbl1"
        Me.Lbl1.Size = New System.Drawing.Size(53, 13)
        Me.Lbl1.TabIndex = 1
        Me.Lbl1.Text = "secondes"
        '
        'NupDwnQuestSpeed
        '
        Me.NupDwnQuestSpeed.Location = New System.Drawing.Point(114, 18)
        Me.NupDwnQuestSpeed.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NupDwnQuestSpeed.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NupDwnQuestSpeed.Name = "NupDwnQuestSpeed"
        Me.NupDwnQuestSpeed.Size = New System.Drawing.Size(38, 20)
        Me.NupDwnQuestSpeed.TabIndex = 0
        Me.NupDwnQuestSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NupDwnQuestSpeed, "Tu peux avoir un délai de réflexion allant jusqu'à 10 secondes.")
        Me.NupDwnQuestSpeed.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'GrpBxType
        '
        Me.GrpBxType.Controls.Add(Me.RdBtnMult)
        Me.GrpBxType.Controls.Add(Me.RdBtnAdd)
        Me.GrpBxType.Location = New System.Drawing.Point(12, 20)
        Me.GrpBxType.Name = "GrpBxType"
        Me.GrpBxType.Size = New System.Drawing.Size(228, 36)
        Me.GrpBxType.TabIndex = 10
        Me.GrpBxType.TabStop = False
        Me.GrpBxType.Text = "Quel type d'opérations ?"
        Me.ToolTip1.SetToolTip(Me.GrpBxType, "Choisis le type d'opération")
        '
        'RdBtnMult
        '
        Me.RdBtnMult.AutoSize = True
        Me.RdBtnMult.Checked = True
        Me.RdBtnMult.Location = New System.Drawing.Point(116, 12)
        Me.RdBtnMult.Name = "RdBtnMult"
        Me.RdBtnMult.Size = New System.Drawing.Size(91, 17)
        Me.RdBtnMult.TabIndex = 1
        Me.RdBtnMult.TabStop = True
        Me.RdBtnMult.Text = "Multiplications"
        Me.RdBtnMult.UseVisualStyleBackColor = True
        '
        'RdBtnAdd
        '
        Me.RdBtnAdd.AutoSize = True
        Me.RdBtnAdd.Location = New System.Drawing.Point(22, 12)
        Me.RdBtnAdd.Name = "RdBtnAdd"
        Me.RdBtnAdd.Size = New System.Drawing.Size(68, 17)
        Me.RdBtnAdd.TabIndex = 0
        Me.RdBtnAdd.Text = "Additions"
        Me.RdBtnAdd.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Menu
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FichierToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(695, 24)
        Me.MenuStrip1.TabIndex = 14
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FichierToolStripMenuItem
        '
        Me.FichierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImprimerUneGrilleXToolStripMenuItem, Me.ImprimerUneGrilleToolStripMenuItem, Me.QuitterToolStripMenuItem})
        Me.FichierToolStripMenuItem.Name = "FichierToolStripMenuItem"
        Me.FichierToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.FichierToolStripMenuItem.Text = "&Fichier"
        '
        'ImprimerUneGrilleXToolStripMenuItem
        '
        Me.ImprimerUneGrilleXToolStripMenuItem.Name = "ImprimerUneGrilleXToolStripMenuItem"
        Me.ImprimerUneGrilleXToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.ImprimerUneGrilleXToolStripMenuItem.Text = "Imprimer une grille x"
        '
        'ImprimerUneGrilleToolStripMenuItem
        '
        Me.ImprimerUneGrilleToolStripMenuItem.Name = "ImprimerUneGrilleToolStripMenuItem"
        Me.ImprimerUneGrilleToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.ImprimerUneGrilleToolStripMenuItem.Text = "Imprimer une grille +"
        '
        'QuitterToolStripMenuItem
        '
        Me.QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
        Me.QuitterToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.QuitterToolStripMenuItem.Text = "&Quitter"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AProposToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(24, 20)
        Me.ToolStripMenuItem1.Text = "?"
        '
        'AProposToolStripMenuItem
        '
        Me.AProposToolStripMenuItem.Name = "AProposToolStripMenuItem"
        Me.AProposToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.AProposToolStripMenuItem.Text = "A propos"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.Menu
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSSLblScore, Me.TSSLblState, Me.TSSLblEstimatedTps})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 568)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.ShowItemToolTips = True
        Me.StatusStrip1.Size = New System.Drawing.Size(695, 24)
        Me.StatusStrip1.TabIndex = 15
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'TSSLblScore
        '
        Me.TSSLblScore.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.TSSLblScore.Name = "TSSLblScore"
        Me.TSSLblScore.Size = New System.Drawing.Size(40, 19)
        Me.TSSLblScore.Text = "Score"
        Me.TSSLblScore.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TSSLblScore.ToolTipText = "C'est le nombre de bonnes réponses sur le nombre de questions posées."
        '
        'TSSLblState
        '
        Me.TSSLblState.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.TSSLblState.Name = "TSSLblState"
        Me.TSSLblState.Size = New System.Drawing.Size(83, 19)
        Me.TSSLblState.Text = "Question n°0 "
        Me.TSSLblState.ToolTipText = "C'est le n° de la question en cours"
        '
        'TSSLblEstimatedTps
        '
        Me.TSSLblEstimatedTps.Name = "TSSLblEstimatedTps"
        Me.TSSLblEstimatedTps.Size = New System.Drawing.Size(86, 19)
        Me.TSSLblEstimatedTps.Text = "Temps estimé :"
        Me.TSSLblEstimatedTps.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TSSLblEstimatedTps.ToolTipText = "C'est un calcul approximatif du temps maximum qu'il te faudra."
        '
        'BtnAnswer
        '
        Me.BtnAnswer.Enabled = False
        Me.BtnAnswer.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAnswer.Location = New System.Drawing.Point(316, 84)
        Me.BtnAnswer.Name = "BtnAnswer"
        Me.BtnAnswer.Size = New System.Drawing.Size(87, 55)
        Me.BtnAnswer.TabIndex = 20
        Me.BtnAnswer.Text = "Répondre"
        Me.ToolTip1.SetToolTip(Me.BtnAnswer, "Clique sur ce boton pour donner ta réponse.")
        Me.BtnAnswer.UseVisualStyleBackColor = True
        '
        'BtnGo
        '
        Me.BtnGo.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGo.Location = New System.Drawing.Point(12, 84)
        Me.BtnGo.Name = "BtnGo"
        Me.BtnGo.Size = New System.Drawing.Size(87, 55)
        Me.BtnGo.TabIndex = 18
        Me.BtnGo.Text = "Go !"
        Me.ToolTip1.SetToolTip(Me.BtnGo, "Bouton qui lance ou stoppe le travail.")
        Me.BtnGo.UseVisualStyleBackColor = True
        '
        'LblQuestion
        '
        Me.LblQuestion.Font = New System.Drawing.Font("Arial", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblQuestion.Location = New System.Drawing.Point(13, 25)
        Me.LblQuestion.Name = "LblQuestion"
        Me.LblQuestion.Size = New System.Drawing.Size(389, 45)
        Me.LblQuestion.TabIndex = 17
        Me.LblQuestion.Text = "←Fais tes réglages !"
        Me.LblQuestion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LblQuestion, "La question s'affiche ici.")
        '
        'TestProgress
        '
        Me.TestProgress.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TestProgress.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TestProgress.Location = New System.Drawing.Point(3, 239)
        Me.TestProgress.Maximum = 165
        Me.TestProgress.Name = "TestProgress"
        Me.TestProgress.Size = New System.Drawing.Size(408, 11)
        Me.TestProgress.Step = 1
        Me.TestProgress.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.TestProgress, "Affiche le degré d'avancement dans le travail.")
        '
        'pctbxGarralio
        '
        Me.pctbxGarralio.Image = My.Resources.Resources.MesTables
        Me.pctbxGarralio.Location = New System.Drawing.Point(286, 460)
        Me.pctbxGarralio.Name = "pctbxGarralio"
        Me.pctbxGarralio.Size = New System.Drawing.Size(391, 104)
        Me.pctbxGarralio.TabIndex = 19
        Me.pctbxGarralio.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pctbxGarralio, "Dis-moi si ça bug !")
        '
        'GroupBoxExercice
        '
        Me.GroupBoxExercice.Controls.Add(Me.TxtBxAnswer)
        Me.GroupBoxExercice.Controls.Add(Me.BtnAnswer)
        Me.GroupBoxExercice.Controls.Add(Me.BtnGo)
        Me.GroupBoxExercice.Controls.Add(Me.LblQuestion)
        Me.GroupBoxExercice.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxExercice.Location = New System.Drawing.Point(273, 30)
        Me.GroupBoxExercice.Name = "GroupBoxExercice"
        Me.GroupBoxExercice.Size = New System.Drawing.Size(414, 168)
        Me.GroupBoxExercice.TabIndex = 17
        Me.GroupBoxExercice.TabStop = False
        Me.GroupBoxExercice.Text = "Exercice :"
        '
        'GrpBxFeedBack
        '
        Me.GrpBxFeedBack.Controls.Add(Me.PictureBoxSmiley)
        Me.GrpBxFeedBack.Controls.Add(Me.LblCorrect)
        Me.GrpBxFeedBack.Controls.Add(Me.LblSoluce)
        Me.GrpBxFeedBack.Controls.Add(Me.TestProgress)
        Me.GrpBxFeedBack.Controls.Add(Me.LabelCountDownTimer)
        Me.GrpBxFeedBack.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpBxFeedBack.Location = New System.Drawing.Point(273, 201)
        Me.GrpBxFeedBack.Name = "GrpBxFeedBack"
        Me.GrpBxFeedBack.Size = New System.Drawing.Size(414, 253)
        Me.GrpBxFeedBack.TabIndex = 18
        Me.GrpBxFeedBack.TabStop = False
        Me.GrpBxFeedBack.Text = "Correction :"
        '
        'PictureBoxSmiley
        '
        Me.PictureBoxSmiley.Image = CType(resources.GetObject("PictureBoxSmiley.Image"), System.Drawing.Image)
        Me.PictureBoxSmiley.Location = New System.Drawing.Point(152, 71)
        Me.PictureBoxSmiley.Name = "PictureBoxSmiley"
        Me.PictureBoxSmiley.Size = New System.Drawing.Size(110, 110)
        Me.PictureBoxSmiley.TabIndex = 6
        Me.PictureBoxSmiley.TabStop = False
        '
        'LblCorrect
        '
        Me.LblCorrect.Dock = System.Windows.Forms.DockStyle.Top
        Me.LblCorrect.Font = New System.Drawing.Font("Arial", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCorrect.Location = New System.Drawing.Point(3, 22)
        Me.LblCorrect.Name = "LblCorrect"
        Me.LblCorrect.Size = New System.Drawing.Size(408, 45)
        Me.LblCorrect.TabIndex = 4
        Me.LblCorrect.Text = "Apprentissage..."
        Me.LblCorrect.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblSoluce
        '
        Me.LblSoluce.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LblSoluce.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSoluce.Location = New System.Drawing.Point(3, 197)
        Me.LblSoluce.Name = "LblSoluce"
        Me.LblSoluce.Size = New System.Drawing.Size(408, 42)
        Me.LblSoluce.TabIndex = 3
        Me.LblSoluce.Text = "... des tables + et x"
        Me.LblSoluce.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCountDownTimer
        '
        Me.LabelCountDownTimer.AutoSize = True
        Me.LabelCountDownTimer.BackColor = System.Drawing.Color.Transparent
        Me.LabelCountDownTimer.Font = New System.Drawing.Font("Arial", 45.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCountDownTimer.ForeColor = System.Drawing.Color.OrangeRed
        Me.LabelCountDownTimer.Image = CType(resources.GetObject("LabelCountDownTimer.Image"), System.Drawing.Image)
        Me.LabelCountDownTimer.Location = New System.Drawing.Point(157, 76)
        Me.LabelCountDownTimer.MinimumSize = New System.Drawing.Size(100, 100)
        Me.LabelCountDownTimer.Name = "LabelCountDownTimer"
        Me.LabelCountDownTimer.Size = New System.Drawing.Size(100, 100)
        Me.LabelCountDownTimer.TabIndex = 1
        Me.LabelCountDownTimer.Text = "5"
        Me.LabelCountDownTimer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtBxAnswer
        '
        Me.TxtBxAnswer.DecimalPoint = False
        Me.TxtBxAnswer.Enabled = False
        Me.TxtBxAnswer.Font = New System.Drawing.Font("Arial", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBxAnswer.HighlightText = True
        Me.TxtBxAnswer.KeyStrokes = ExtendedTextbox.KeystrokeOption.NumbersOnly
        Me.TxtBxAnswer.Location = New System.Drawing.Point(124, 85)
        Me.TxtBxAnswer.MaxLength = 6
        Me.TxtBxAnswer.MinusSign = False
        Me.TxtBxAnswer.Name = "TxtBxAnswer"
        Me.TxtBxAnswer.Size = New System.Drawing.Size(167, 53)
        Me.TxtBxAnswer.TabIndex = 21
        Me.TxtBxAnswer.Text = "00 000"
        Me.TxtBxAnswer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtBxAnswer.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.TxtBxAnswer, "N'écris que des chiffres.")
        Me.TxtBxAnswer.TrimSpaces = False
        '
        'exttxbxNbreItemsLimited
        '
        Me.exttxbxNbreItemsLimited.DecimalPoint = False
        Me.exttxbxNbreItemsLimited.HighlightText = True
        Me.exttxbxNbreItemsLimited.KeyStrokes = ExtendedTextbox.KeystrokeOption.NumbersOnly
        Me.exttxbxNbreItemsLimited.Location = New System.Drawing.Point(87, 19)
        Me.exttxbxNbreItemsLimited.MaxLength = 3
        Me.exttxbxNbreItemsLimited.MinusSign = False
        Me.exttxbxNbreItemsLimited.Name = "exttxbxNbreItemsLimited"
        Me.exttxbxNbreItemsLimited.Size = New System.Drawing.Size(25, 20)
        Me.exttxbxNbreItemsLimited.TabIndex = 23
        Me.exttxbxNbreItemsLimited.Text = "100"
        Me.exttxbxNbreItemsLimited.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.exttxbxNbreItemsLimited.ThousandsSeparator = False
        Me.ToolTip1.SetToolTip(Me.exttxbxNbreItemsLimited, "Nombre de questions")
        Me.exttxbxNbreItemsLimited.TrimSpaces = True
        Me.exttxbxNbreItemsLimited.WordWrap = False
        '
        'Frm_main
        '
        Me.AcceptButton = Me.BtnGo
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.YellowGreen
        Me.ClientSize = New System.Drawing.Size(695, 592)
        Me.Controls.Add(Me.GrpBxFeedBack)
        Me.Controls.Add(Me.GroupBoxExercice)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.GroupBoxReglages)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.pctbxGarralio)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Frm_main"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Frm_reglages"
        Me.GroupBoxReglages.ResumeLayout(False)
        Me.GroupBoxReglages.PerformLayout()
        Me.grpbxItemsLimited.ResumeLayout(False)
        Me.grpbxItemsLimited.PerformLayout()
        Me.GrpBxSon.ResumeLayout(False)
        Me.GrpBxSon.PerformLayout()
        Me.GroupBoxVariantes.ResumeLayout(False)
        Me.GroupBoxVariantes.PerformLayout()
        Me.GroupBoxProposition.ResumeLayout(False)
        Me.GroupBoxProposition.PerformLayout()
        Me.GroupBoxDureeFeedBack.ResumeLayout(False)
        Me.GroupBoxDureeFeedBack.PerformLayout()
        CType(Me.NupDwnFeedBack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxAlea.ResumeLayout(False)
        Me.GroupBoxAlea.PerformLayout()
        Me.GrpBxTables.ResumeLayout(False)
        Me.GrpBxTables.PerformLayout()
        Me.PanelChkBx.ResumeLayout(False)
        Me.PanelChkBx.PerformLayout()
        Me.GrpBxAmplitude.ResumeLayout(False)
        CType(Me.NupDwnAmplitude, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpBxQuestionSpeed.ResumeLayout(False)
        Me.GrpBxQuestionSpeed.PerformLayout()
        CType(Me.NupDwnQuestSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpBxType.ResumeLayout(False)
        Me.GrpBxType.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.pctbxGarralio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxExercice.ResumeLayout(False)
        Me.GroupBoxExercice.PerformLayout()
        Me.GrpBxFeedBack.ResumeLayout(False)
        Me.GrpBxFeedBack.PerformLayout()
        CType(Me.PictureBoxSmiley, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBoxReglages As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxVariantes As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxX100 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxX10 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxProposition As System.Windows.Forms.GroupBox
    Friend WithEvents rdBtnToujours As System.Windows.Forms.RadioButton
    Friend WithEvents rdBtnJamais As System.Windows.Forms.RadioButton
    Friend WithEvents rdBtnPossible As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBoxDureeFeedBack As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NupDwnFeedBack As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBoxAlea As System.Windows.Forms.GroupBox
    Friend WithEvents RadBtnAleaNon As System.Windows.Forms.RadioButton
    Friend WithEvents RadBtnAleaOui As System.Windows.Forms.RadioButton
    Friend WithEvents GrpBxTables As System.Windows.Forms.GroupBox
    Friend WithEvents GrpBxSon As System.Windows.Forms.GroupBox
    Friend WithEvents RadBtnSonNon As System.Windows.Forms.RadioButton
    Friend WithEvents RadBtnSonOui As System.Windows.Forms.RadioButton
    Friend WithEvents GrpBxAmplitude As System.Windows.Forms.GroupBox
    Friend WithEvents NupDwnAmplitude As System.Windows.Forms.NumericUpDown
    Friend WithEvents GrpBxQuestionSpeed As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxManuel As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl1 As System.Windows.Forms.Label
    Friend WithEvents NupDwnQuestSpeed As System.Windows.Forms.NumericUpDown
    Friend WithEvents GrpBxType As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxAll As System.Windows.Forms.CheckBox
    Friend WithEvents PanelChkBx As System.Windows.Forms.Panel
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents RdBtnMult As System.Windows.Forms.RadioButton
    Friend WithEvents RdBtnAdd As System.Windows.Forms.RadioButton
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FichierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuitterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AProposToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBoxExercice As System.Windows.Forms.GroupBox
    Friend WithEvents BtnGo As System.Windows.Forms.Button
    Friend WithEvents LblQuestion As System.Windows.Forms.Label
    Friend WithEvents GrpBxFeedBack As System.Windows.Forms.GroupBox
    Friend WithEvents BtnAnswer As System.Windows.Forms.Button
    Friend WithEvents LabelCountDownTimer As System.Windows.Forms.Label
    Friend WithEvents LblSoluce As System.Windows.Forms.Label
    Friend WithEvents TestProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents TSSLblScore As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TSSLblState As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents LblCorrect As System.Windows.Forms.Label
    Friend WithEvents TSSLblEstimatedTps As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ChckBxPerCent As System.Windows.Forms.CheckBox
    Friend WithEvents pctbxGarralio As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxSmiley As System.Windows.Forms.PictureBox
    Friend WithEvents TxtBxAnswer As ExtendedTextbox
    Friend WithEvents ImprimerUneGrilleXToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImprimerUneGrilleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents grpbxItemsLimited As System.Windows.Forms.GroupBox
    Friend WithEvents exttxbxNbreItemsLimited As ExtendedTextbox
    Friend WithEvents chkbxItemsLimited As System.Windows.Forms.CheckBox
    Friend WithEvents lblItemsLimited As System.Windows.Forms.Label
    Friend WithEvents chkbxRepeatQuestion As System.Windows.Forms.CheckBox

End Class
