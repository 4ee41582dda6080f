<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ButtonStyle1 As PureComponents.EntrySet.Controls.ButtonStyle = New PureComponents.EntrySet.Controls.ButtonStyle()
        Dim ButtonStyle2 As PureComponents.EntrySet.Controls.ButtonStyle = New PureComponents.EntrySet.Controls.ButtonStyle()
        Dim GroupBoxStyle1 As PureComponents.EntrySet.Controls.GroupBoxStyle = New PureComponents.EntrySet.Controls.GroupBoxStyle()
        Dim GroupBoxHeaderStyle1 As PureComponents.EntrySet.Controls.GroupBoxHeaderStyle = New PureComponents.EntrySet.Controls.GroupBoxHeaderStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Dim CheckBoxStyle1 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle()
        Dim CheckSignStyle1 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle()
        Dim CheckBoxLabelStyle1 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle()
        Dim CheckBoxStyle2 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle()
        Dim CheckSignStyle2 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle()
        Dim CheckBoxLabelStyle2 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle()
        Dim CheckBoxStyle3 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle()
        Dim CheckSignStyle3 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle()
        Dim CheckBoxLabelStyle3 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle()
        Dim CheckBoxStyle4 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle()
        Dim CheckSignStyle4 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle()
        Dim CheckBoxLabelStyle4 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle()
        Dim CheckBoxStyle5 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle()
        Dim CheckSignStyle5 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle()
        Dim CheckBoxLabelStyle5 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle()
        Dim LabelStyle1 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle()
        Dim LabelStyle2 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle()
        Dim MarkStyle1 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle()
        Dim MarkStyle2 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle()
        Dim ScreenTip1 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip()
        Dim StickyLabel1 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel()
        Dim EditBoxStyle1 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle()
        Dim ControlProgressStyle1 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle()
        Dim ButtonStyle3 As PureComponents.EntrySet.Controls.ButtonStyle = New PureComponents.EntrySet.Controls.ButtonStyle()
        Dim MarkStyle3 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle()
        Dim MarkStyle4 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle()
        Dim ScreenTip2 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip()
        Dim StickyLabel2 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel()
        Dim EditBoxStyle2 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle()
        Dim ControlProgressStyle2 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle()
        Dim LabelStyle3 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle()
        Dim LabelStyle4 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle()
        Dim GroupBoxStyle2 As PureComponents.EntrySet.Controls.GroupBoxStyle = New PureComponents.EntrySet.Controls.GroupBoxStyle()
        Dim GroupBoxHeaderStyle2 As PureComponents.EntrySet.Controls.GroupBoxHeaderStyle = New PureComponents.EntrySet.Controls.GroupBoxHeaderStyle()
        Dim CheckBoxStyle6 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle()
        Dim CheckSignStyle6 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle()
        Dim CheckBoxLabelStyle6 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle()
        Dim CheckBoxStyle7 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle()
        Dim CheckSignStyle7 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle()
        Dim CheckBoxLabelStyle7 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle()
        Dim CheckBoxStyle8 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle()
        Dim CheckSignStyle8 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle()
        Dim CheckBoxLabelStyle8 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle()
        Dim CheckBoxStyle9 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle()
        Dim CheckSignStyle9 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle()
        Dim CheckBoxLabelStyle9 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle()
        Dim CheckBoxStyle10 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle()
        Dim CheckSignStyle10 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle()
        Dim CheckBoxLabelStyle10 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle()
        Dim CheckBoxStyle11 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle()
        Dim CheckSignStyle11 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle()
        Dim CheckBoxLabelStyle11 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle()
        Dim LabelStyle5 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle()
        Dim MarkStyle5 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle()
        Dim MarkStyle6 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle()
        Dim ScreenTip3 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip()
        Dim StickyLabel3 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel()
        Dim EditBoxStyle3 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle()
        Dim ControlProgressStyle3 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle()
        Dim ButtonStyle4 As PureComponents.EntrySet.Controls.ButtonStyle = New PureComponents.EntrySet.Controls.ButtonStyle()
        Dim LabelStyle6 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle()
        Dim LabelStyle7 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle()
        Dim ButtonStyle5 As PureComponents.EntrySet.Controls.ButtonStyle = New PureComponents.EntrySet.Controls.ButtonStyle()
        Dim ButtonStyle6 As PureComponents.EntrySet.Controls.ButtonStyle = New PureComponents.EntrySet.Controls.ButtonStyle()
        Dim LabelStyle8 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle()
        Me.btnOK = New PureComponents.EntrySet.Controls.Button()
        Me.btnCancel = New PureComponents.EntrySet.Controls.Button()
        Me.GroupBox1 = New PureComponents.EntrySet.Controls.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.picWarning = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.rdbNothing = New PureComponents.EntrySet.Controls.RadioButton()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.rdbInfo = New PureComponents.EntrySet.Controls.RadioButton()
        Me.rdbWarnung = New PureComponents.EntrySet.Controls.RadioButton()
        Me.rdbQuestion = New PureComponents.EntrySet.Controls.RadioButton()
        Me.rdbCritical = New PureComponents.EntrySet.Controls.RadioButton()
        Me.Label1 = New PureComponents.EntrySet.Controls.Label()
        Me.Label2 = New PureComponents.EntrySet.Controls.Label()
        Me.txtTitle = New PureComponents.EntrySet.Controls.EditBox()
        Me.btnShowMessage = New PureComponents.EntrySet.Controls.Button()
        Me.txtText = New PureComponents.EntrySet.Controls.EditBox()
        Me.lblTextLength = New PureComponents.EntrySet.Controls.Label()
        Me.lblTitleLength = New PureComponents.EntrySet.Controls.Label()
        Me.grpButtons = New PureComponents.EntrySet.Controls.GroupBox()
        Me.rdb2Buttons = New PureComponents.EntrySet.Controls.RadioButton()
        Me.rdb3Buttons = New PureComponents.EntrySet.Controls.RadioButton()
        Me.rdb4Buttons = New PureComponents.EntrySet.Controls.RadioButton()
        Me.rdb5Buttons = New PureComponents.EntrySet.Controls.RadioButton()
        Me.rdb6Buttons = New PureComponents.EntrySet.Controls.RadioButton()
        Me.rdb7Buttons = New PureComponents.EntrySet.Controls.RadioButton()
        Me.lblCodeResult = New PureComponents.EntrySet.Controls.Label()
        Me.txtSavedScript = New PureComponents.EntrySet.Controls.EditBox()
        Me.btnPasteScript = New PureComponents.EntrySet.Controls.Button()
        Me.lblCodeResultInfo = New PureComponents.EntrySet.Controls.Label()
        Me.Label4 = New PureComponents.EntrySet.Controls.Label()
        Me.btnReset = New PureComponents.EntrySet.Controls.Button()
        Me.btnRefresh = New PureComponents.EntrySet.Controls.Button()
        Me.lblVersion = New PureComponents.EntrySet.Controls.Label()
        CType(Me.btnOK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCancel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWarning, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdbNothing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdbInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdbWarnung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdbQuestion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdbCritical, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnShowMessage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTextLength, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitleLength, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpButtons.SuspendLayout()
        CType(Me.rdb2Buttons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdb3Buttons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdb4Buttons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdb5Buttons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdb6Buttons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdb7Buttons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCodeResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSavedScript, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPasteScript, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCodeResultInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnReset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnRefresh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Description = Nothing
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnOK.Location = New System.Drawing.Point(517, 258)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(115, 39)
        ButtonStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Style = ButtonStyle1
        Me.btnOK.TabIndex = 17
        Me.btnOK.Text = "&Code erstellen"
        '
        'btnCancel
        '
        Me.btnCancel.Description = Nothing
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCancel.Location = New System.Drawing.Point(662, 258)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(115, 39)
        ButtonStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Style = ButtonStyle2
        Me.btnCancel.TabIndex = 18
        Me.btnCancel.Text = "&Cancel"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.picWarning)
        Me.GroupBox1.Controls.Add(Me.PictureBox2)
        Me.GroupBox1.Controls.Add(Me.rdbNothing)
        Me.GroupBox1.Controls.Add(Me.PictureBox4)
        Me.GroupBox1.Controls.Add(Me.rdbInfo)
        Me.GroupBox1.Controls.Add(Me.rdbWarnung)
        Me.GroupBox1.Controls.Add(Me.rdbQuestion)
        Me.GroupBox1.Controls.Add(Me.rdbCritical)
        Me.GroupBox1.Location = New System.Drawing.Point(602, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(190, 236)
        GroupBoxStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        GroupBoxStyle1.HeaderStyle = GroupBoxHeaderStyle1
        Me.GroupBox1.Style = GroupBoxStyle1
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Icons:"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(123, 28)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(39, 37)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'picWarning
        '
        Me.picWarning.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picWarning.Image = CType(resources.GetObject("picWarning.Image"), System.Drawing.Image)
        Me.picWarning.Location = New System.Drawing.Point(123, 157)
        Me.picWarning.Name = "picWarning"
        Me.picWarning.Size = New System.Drawing.Size(39, 37)
        Me.picWarning.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picWarning.TabIndex = 8
        Me.picWarning.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(123, 114)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(39, 37)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 7
        Me.PictureBox2.TabStop = False
        '
        'rdbNothing
        '
        Me.rdbNothing.Description = Nothing
        Me.rdbNothing.Location = New System.Drawing.Point(25, 193)
        Me.rdbNothing.Name = "rdbNothing"
        Me.rdbNothing.Size = New System.Drawing.Size(92, 31)
        CheckBoxStyle1.CheckStyle = CheckSignStyle1
        CheckBoxStyle1.LabelStyle = CheckBoxLabelStyle1
        Me.rdbNothing.Style = CheckBoxStyle1
        Me.rdbNothing.TabIndex = 13
        Me.rdbNothing.Text = "&Nothing"
        Me.rdbNothing.Value = CType("", Object)
        Me.rdbNothing.ValueForCheck = CType("", Object)
        Me.rdbNothing.ValueForUncheck = CType("", Object)
        '
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(123, 71)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(39, 37)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 5
        Me.PictureBox4.TabStop = False
        '
        'rdbInfo
        '
        Me.rdbInfo.Description = Nothing
        Me.rdbInfo.Location = New System.Drawing.Point(25, 157)
        Me.rdbInfo.Name = "rdbInfo"
        Me.rdbInfo.Size = New System.Drawing.Size(92, 30)
        CheckBoxStyle2.CheckStyle = CheckSignStyle2
        CheckBoxStyle2.LabelStyle = CheckBoxLabelStyle2
        Me.rdbInfo.Style = CheckBoxStyle2
        Me.rdbInfo.TabIndex = 12
        Me.rdbInfo.Text = "&Information"
        '
        'rdbWarnung
        '
        Me.rdbWarnung.Description = Nothing
        Me.rdbWarnung.Location = New System.Drawing.Point(25, 114)
        Me.rdbWarnung.Name = "rdbWarnung"
        Me.rdbWarnung.Size = New System.Drawing.Size(92, 30)
        CheckBoxStyle3.CheckStyle = CheckSignStyle3
        CheckBoxStyle3.LabelStyle = CheckBoxLabelStyle3
        Me.rdbWarnung.Style = CheckBoxStyle3
        Me.rdbWarnung.TabIndex = 11
        Me.rdbWarnung.Text = "&Warning"
        '
        'rdbQuestion
        '
        Me.rdbQuestion.Description = Nothing
        Me.rdbQuestion.Location = New System.Drawing.Point(25, 71)
        Me.rdbQuestion.Name = "rdbQuestion"
        Me.rdbQuestion.Size = New System.Drawing.Size(92, 30)
        CheckBoxStyle4.CheckStyle = CheckSignStyle4
        CheckBoxStyle4.LabelStyle = CheckBoxLabelStyle4
        Me.rdbQuestion.Style = CheckBoxStyle4
        Me.rdbQuestion.TabIndex = 10
        Me.rdbQuestion.Text = "&Question"
        '
        'rdbCritical
        '
        Me.rdbCritical.Description = Nothing
        Me.rdbCritical.Location = New System.Drawing.Point(25, 28)
        Me.rdbCritical.Name = "rdbCritical"
        Me.rdbCritical.Size = New System.Drawing.Size(92, 30)
        CheckBoxStyle5.CheckStyle = CheckSignStyle5
        CheckBoxStyle5.LabelStyle = CheckBoxLabelStyle5
        Me.rdbCritical.Style = CheckBoxStyle5
        Me.rdbCritical.TabIndex = 9
        Me.rdbCritical.Text = "&Critical"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(213, 30)
        LabelStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Style = LabelStyle1
        Me.Label1.TabIndex = 4
        Me.Label1.TabStop = False
        Me.Label1.Text = "Messagebox Creator"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(49, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(117, 21)
        LabelStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.Style = LabelStyle2
        Me.Label2.TabIndex = 5
        Me.Label2.TabStop = False
        Me.Label2.Text = "By Jane Doe"
        '
        'txtTitle
        '
        Me.txtTitle.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.txtTitle.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.txtTitle.Description = Nothing
        Me.txtTitle.HintText = String.Empty
        Me.txtTitle.LeftMark.Style = MarkStyle1
        Me.txtTitle.Location = New System.Drawing.Point(23, 94)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.RightMark.Style = MarkStyle2
        ScreenTip1.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip1.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip1.FadeColor = System.Drawing.Color.White
        ScreenTip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip1.ForeColor = System.Drawing.Color.Black
        Me.txtTitle.ScreenTip = ScreenTip1
        Me.txtTitle.Size = New System.Drawing.Size(320, 20)
        Me.txtTitle.StickyLabel = StickyLabel1
        EditBoxStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ControlProgressStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle1.FadeColor = System.Drawing.Color.White
        EditBoxStyle1.ProgressStyle = ControlProgressStyle1
        Me.txtTitle.Style = EditBoxStyle1
        Me.txtTitle.TabIndex = 0
        Me.txtTitle.Text = "Enter your text..."
        '
        'btnShowMessage
        '
        Me.btnShowMessage.Description = Nothing
        Me.btnShowMessage.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnShowMessage.Location = New System.Drawing.Point(371, 258)
        Me.btnShowMessage.Name = "btnShowMessage"
        Me.btnShowMessage.Size = New System.Drawing.Size(115, 39)
        ButtonStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShowMessage.Style = ButtonStyle3
        Me.btnShowMessage.TabIndex = 16
        Me.btnShowMessage.Text = "Paste Text"
        '
        'txtText
        '
        Me.txtText.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.txtText.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.txtText.Description = Nothing
        Me.txtText.HintText = String.Empty
        Me.txtText.LeftMark.Style = MarkStyle3
        Me.txtText.Location = New System.Drawing.Point(23, 145)
        Me.txtText.Multiline = True
        Me.txtText.Name = "txtText"
        Me.txtText.RightMark.Style = MarkStyle4
        ScreenTip2.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip2.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip2.FadeColor = System.Drawing.Color.White
        ScreenTip2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip2.ForeColor = System.Drawing.Color.Black
        Me.txtText.ScreenTip = ScreenTip2
        Me.txtText.Size = New System.Drawing.Size(320, 83)
        Me.txtText.StickyLabel = StickyLabel2
        EditBoxStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ControlProgressStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle2.FadeColor = System.Drawing.Color.White
        EditBoxStyle2.ProgressStyle = ControlProgressStyle2
        Me.txtText.Style = EditBoxStyle2
        Me.txtText.TabIndex = 1
        Me.txtText.Text = "Enter your text..."
        '
        'lblTextLength
        '
        Me.lblTextLength.BackColor = System.Drawing.Color.Transparent
        Me.lblTextLength.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTextLength.Location = New System.Drawing.Point(23, 69)
        Me.lblTextLength.Name = "lblTextLength"
        Me.lblTextLength.Size = New System.Drawing.Size(128, 19)
        LabelStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTextLength.Style = LabelStyle3
        Me.lblTextLength.TabIndex = 9
        Me.lblTextLength.TabStop = False
        Me.lblTextLength.Text = "Text length:"
        '
        'lblTitleLength
        '
        Me.lblTitleLength.BackColor = System.Drawing.Color.Transparent
        Me.lblTitleLength.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTitleLength.Location = New System.Drawing.Point(23, 120)
        Me.lblTitleLength.Name = "lblTitleLength"
        Me.lblTitleLength.Size = New System.Drawing.Size(161, 19)
        LabelStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTitleLength.Style = LabelStyle4
        Me.lblTitleLength.TabIndex = 10
        Me.lblTitleLength.TabStop = False
        Me.lblTitleLength.Text = "Space for titlebar:"
        '
        'grpButtons
        '
        Me.grpButtons.Controls.Add(Me.rdb2Buttons)
        Me.grpButtons.Controls.Add(Me.rdb3Buttons)
        Me.grpButtons.Controls.Add(Me.rdb4Buttons)
        Me.grpButtons.Controls.Add(Me.rdb5Buttons)
        Me.grpButtons.Controls.Add(Me.rdb6Buttons)
        Me.grpButtons.Controls.Add(Me.rdb7Buttons)
        Me.grpButtons.Location = New System.Drawing.Point(371, 12)
        Me.grpButtons.Name = "grpButtons"
        Me.grpButtons.Size = New System.Drawing.Size(210, 194)
        GroupBoxStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        GroupBoxStyle2.HeaderStyle = GroupBoxHeaderStyle2
        Me.grpButtons.Style = GroupBoxStyle2
        Me.grpButtons.TabIndex = 20
        Me.grpButtons.TabStop = False
        Me.grpButtons.Text = "Buttons:"
        '
        'rdb2Buttons
        '
        Me.rdb2Buttons.Description = Nothing
        Me.rdb2Buttons.Location = New System.Drawing.Point(15, 157)
        Me.rdb2Buttons.Name = "rdb2Buttons"
        Me.rdb2Buttons.Size = New System.Drawing.Size(192, 27)
        CheckBoxStyle6.CheckStyle = CheckSignStyle6
        CheckBoxStyle6.LabelStyle = CheckBoxLabelStyle6
        Me.rdb2Buttons.Style = CheckBoxStyle6
        Me.rdb2Buttons.TabIndex = 8
        Me.rdb2Buttons.Text = "Retry, Cancel (Wiederholen und Abbrechen)"
        '
        'rdb3Buttons
        '
        Me.rdb3Buttons.Description = Nothing
        Me.rdb3Buttons.Location = New System.Drawing.Point(15, 133)
        Me.rdb3Buttons.Name = "rdb3Buttons"
        Me.rdb3Buttons.Size = New System.Drawing.Size(192, 27)
        CheckBoxStyle7.CheckStyle = CheckSignStyle7
        CheckBoxStyle7.LabelStyle = CheckBoxLabelStyle7
        Me.rdb3Buttons.Style = CheckBoxStyle7
        Me.rdb3Buttons.TabIndex = 7
        Me.rdb3Buttons.Text = "Retry, Ignore, Cancel (Wiederholen, Ignorieren, Abbrechen)"
        '
        'rdb4Buttons
        '
        Me.rdb4Buttons.Description = Nothing
        Me.rdb4Buttons.Location = New System.Drawing.Point(15, 108)
        Me.rdb4Buttons.Name = "rdb4Buttons"
        Me.rdb4Buttons.Size = New System.Drawing.Size(192, 27)
        CheckBoxStyle8.CheckStyle = CheckSignStyle8
        CheckBoxStyle8.LabelStyle = CheckBoxLabelStyle8
        Me.rdb4Buttons.Style = CheckBoxStyle8
        Me.rdb4Buttons.TabIndex = 6
        Me.rdb4Buttons.Text = "Abort, Retry, Ignore (Abbrechen, Wiederholen, Ignorieren)"
        '
        'rdb5Buttons
        '
        Me.rdb5Buttons.Description = Nothing
        Me.rdb5Buttons.Location = New System.Drawing.Point(15, 82)
        Me.rdb5Buttons.Name = "rdb5Buttons"
        Me.rdb5Buttons.Size = New System.Drawing.Size(192, 27)
        CheckBoxStyle9.CheckStyle = CheckSignStyle9
        CheckBoxStyle9.LabelStyle = CheckBoxLabelStyle9
        Me.rdb5Buttons.Style = CheckBoxStyle9
        Me.rdb5Buttons.TabIndex = 5
        Me.rdb5Buttons.Text = "Yes, No, Cancel (Ja, Nein, Abbrechen)"
        '
        'rdb6Buttons
        '
        Me.rdb6Buttons.Description = Nothing
        Me.rdb6Buttons.Location = New System.Drawing.Point(15, 57)
        Me.rdb6Buttons.Name = "rdb6Buttons"
        Me.rdb6Buttons.Size = New System.Drawing.Size(192, 27)
        CheckBoxStyle10.CheckStyle = CheckSignStyle10
        CheckBoxStyle10.LabelStyle = CheckBoxLabelStyle10
        Me.rdb6Buttons.Style = CheckBoxStyle10
        Me.rdb6Buttons.TabIndex = 4
        Me.rdb6Buttons.Text = "OK, Retry, Cancel (OK, Wiederholen, Abbrechen)"
        '
        'rdb7Buttons
        '
        Me.rdb7Buttons.Description = Nothing
        Me.rdb7Buttons.Location = New System.Drawing.Point(15, 31)
        Me.rdb7Buttons.Name = "rdb7Buttons"
        Me.rdb7Buttons.Size = New System.Drawing.Size(192, 27)
        CheckBoxStyle11.CheckStyle = CheckSignStyle11
        CheckBoxStyle11.LabelStyle = CheckBoxLabelStyle11
        Me.rdb7Buttons.Style = CheckBoxStyle11
        Me.rdb7Buttons.TabIndex = 3
        Me.rdb7Buttons.Text = "OK, Cancel (OK, Abbrechen)"
        '
        'lblCodeResult
        '
        Me.lblCodeResult.BackColor = System.Drawing.Color.Transparent
        Me.lblCodeResult.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblCodeResult.Location = New System.Drawing.Point(23, 243)
        Me.lblCodeResult.Name = "lblCodeResult"
        Me.lblCodeResult.Size = New System.Drawing.Size(161, 19)
        LabelStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblCodeResult.Style = LabelStyle5
        Me.lblCodeResult.TabIndex = 12
        Me.lblCodeResult.TabStop = False
        Me.lblCodeResult.Text = "Text return value:"
        '
        'txtSavedScript
        '
        Me.txtSavedScript.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.txtSavedScript.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.txtSavedScript.Description = Nothing
        Me.txtSavedScript.HintText = String.Empty
        Me.txtSavedScript.LeftMark.Style = MarkStyle5
        Me.txtSavedScript.Location = New System.Drawing.Point(23, 268)
        Me.txtSavedScript.Name = "txtSavedScript"
        Me.txtSavedScript.RightMark.Style = MarkStyle6
        ScreenTip3.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip3.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip3.FadeColor = System.Drawing.Color.White
        ScreenTip3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip3.ForeColor = System.Drawing.Color.Black
        Me.txtSavedScript.ScreenTip = ScreenTip3
        Me.txtSavedScript.Size = New System.Drawing.Size(181, 20)
        Me.txtSavedScript.StickyLabel = StickyLabel3
        EditBoxStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ControlProgressStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle3.FadeColor = System.Drawing.Color.White
        EditBoxStyle3.ProgressStyle = ControlProgressStyle3
        Me.txtSavedScript.Style = EditBoxStyle3
        Me.txtSavedScript.TabIndex = 2
        Me.txtSavedScript.Text = "Saved message :"
        '
        'btnPasteScript
        '
        Me.btnPasteScript.Description = Nothing
        Me.btnPasteScript.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnPasteScript.Location = New System.Drawing.Point(371, 212)
        Me.btnPasteScript.Name = "btnPasteScript"
        Me.btnPasteScript.Size = New System.Drawing.Size(115, 39)
        ButtonStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPasteScript.Style = ButtonStyle4
        Me.btnPasteScript.TabIndex = 15
        Me.btnPasteScript.Text = "Paste Script"
        '
        'lblCodeResultInfo
        '
        Me.lblCodeResultInfo.BackColor = System.Drawing.Color.Transparent
        Me.lblCodeResultInfo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblCodeResultInfo.Location = New System.Drawing.Point(528, 229)
        Me.lblCodeResultInfo.Name = "lblCodeResultInfo"
        Me.lblCodeResultInfo.Size = New System.Drawing.Size(23, 22)
        LabelStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblCodeResultInfo.Style = LabelStyle6
        Me.lblCodeResultInfo.TabIndex = 15
        Me.lblCodeResultInfo.TabStop = False
        Me.lblCodeResultInfo.Text = "?"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(500, 212)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 20)
        LabelStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Style = LabelStyle7
        Me.Label4.TabIndex = 16
        Me.Label4.TabStop = False
        Me.Label4.Text = "Result value:"
        '
        'btnReset
        '
        Me.btnReset.Description = Nothing
        Me.btnReset.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnReset.Location = New System.Drawing.Point(231, 258)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(115, 39)
        ButtonStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.Style = ButtonStyle5
        Me.btnReset.TabIndex = 14
        Me.btnReset.Text = "Close"
        '
        'btnRefresh
        '
        Me.btnRefresh.Description = Nothing
        Me.btnRefresh.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnRefresh.Location = New System.Drawing.Point(240, 15)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(115, 27)
        ButtonStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRefresh.Style = ButtonStyle6
        Me.btnRefresh.TabIndex = 21
        Me.btnRefresh.TabStop = False
        Me.btnRefresh.Text = "Check for update"
        '
        'lblVersion
        '
        Me.lblVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblVersion.ForeColor = System.Drawing.Color.Black
        Me.lblVersion.Location = New System.Drawing.Point(240, 45)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(115, 20)
        LabelStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.Style = LabelStyle8
        Me.lblVersion.TabIndex = 19
        Me.lblVersion.TabStop = False
        Me.lblVersion.Text = "Version:"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(811, 314)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblCodeResultInfo)
        Me.Controls.Add(Me.btnPasteScript)
        Me.Controls.Add(Me.txtSavedScript)
        Me.Controls.Add(Me.lblCodeResult)
        Me.Controls.Add(Me.grpButtons)
        Me.Controls.Add(Me.lblTitleLength)
        Me.Controls.Add(Me.lblTextLength)
        Me.Controls.Add(Me.txtText)
        Me.Controls.Add(Me.btnShowMessage)
        Me.Controls.Add(Me.txtTitle)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Messagebox Creator"
        CType(Me.btnOK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCancel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWarning, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdbNothing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdbInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdbWarnung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdbQuestion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdbCritical, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnShowMessage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTextLength, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitleLength, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpButtons.ResumeLayout(False)
        CType(Me.rdb2Buttons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdb3Buttons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdb4Buttons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdb5Buttons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdb6Buttons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdb7Buttons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCodeResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSavedScript, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPasteScript, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCodeResultInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnReset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnRefresh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOK As PureComponents.EntrySet.Controls.Button
    Friend WithEvents btnCancel As PureComponents.EntrySet.Controls.Button
    Friend WithEvents GroupBox1 As PureComponents.EntrySet.Controls.GroupBox
    Friend WithEvents rdbInfo As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents rdbWarnung As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents rdbQuestion As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents rdbCritical As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents rdbNothing As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents picWarning As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As PureComponents.EntrySet.Controls.Label
    Friend WithEvents Label2 As PureComponents.EntrySet.Controls.Label
    Friend WithEvents txtTitle As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents btnShowMessage As PureComponents.EntrySet.Controls.Button
    Friend WithEvents txtText As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents lblTextLength As PureComponents.EntrySet.Controls.Label
    Friend WithEvents lblTitleLength As PureComponents.EntrySet.Controls.Label
    Friend WithEvents grpButtons As PureComponents.EntrySet.Controls.GroupBox
    Friend WithEvents rdb2Buttons As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents rdb3Buttons As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents rdb4Buttons As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents rdb5Buttons As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents rdb6Buttons As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents rdb7Buttons As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents lblCodeResult As PureComponents.EntrySet.Controls.Label
    Friend WithEvents txtSavedScript As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents btnPasteScript As PureComponents.EntrySet.Controls.Button
    Friend WithEvents lblCodeResultInfo As PureComponents.EntrySet.Controls.Label
    Friend WithEvents Label4 As PureComponents.EntrySet.Controls.Label
    Friend WithEvents btnReset As PureComponents.EntrySet.Controls.Button
    Friend WithEvents btnRefresh As PureComponents.EntrySet.Controls.Button
    Friend WithEvents lblVersion As PureComponents.EntrySet.Controls.Label
End Class
