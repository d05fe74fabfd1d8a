<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAddGrade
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAddGrade))
        Me.PnlSmall = New System.Windows.Forms.Panel()
        Me.BtnSL = New System.Windows.Forms.Button()
        Me.BtnSM = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PnlAvgS = New System.Windows.Forms.Panel()
        Me.LinAvgS = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LblPlaceholderS = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtTitleS = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.BtnResetS = New System.Windows.Forms.Button()
        Me.ListGradesS = New System.Windows.Forms.ListBox()
        Me.RdbSE = New System.Windows.Forms.RadioButton()
        Me.RdbSD = New System.Windows.Forms.RadioButton()
        Me.RdbSC = New System.Windows.Forms.RadioButton()
        Me.RdbSB = New System.Windows.Forms.RadioButton()
        Me.RdbSA = New System.Windows.Forms.RadioButton()
        Me.BtnAddGradeS = New System.Windows.Forms.Button()
        Me.TxtIncrementS = New System.Windows.Forms.TextBox()
        Me.PnlMed = New System.Windows.Forms.Panel()
        Me.BtnML = New System.Windows.Forms.Button()
        Me.BtnMS = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PnlAvgM = New System.Windows.Forms.Panel()
        Me.LinAvgM = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LblPlaceholderM = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TxtTitleM = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.BtnResetM = New System.Windows.Forms.Button()
        Me.ListGradesM = New System.Windows.Forms.ListBox()
        Me.RdbME = New System.Windows.Forms.RadioButton()
        Me.RdbMD = New System.Windows.Forms.RadioButton()
        Me.RdbMC = New System.Windows.Forms.RadioButton()
        Me.RdbMB = New System.Windows.Forms.RadioButton()
        Me.RdbMA = New System.Windows.Forms.RadioButton()
        Me.BtnAddGradeM = New System.Windows.Forms.Button()
        Me.TxtIncrementM = New System.Windows.Forms.TextBox()
        Me.TxtIncrementL = New System.Windows.Forms.TextBox()
        Me.BtnAddGradeL = New System.Windows.Forms.Button()
        Me.RdbLA = New System.Windows.Forms.RadioButton()
        Me.RdbLB = New System.Windows.Forms.RadioButton()
        Me.RdbLC = New System.Windows.Forms.RadioButton()
        Me.RdbLD = New System.Windows.Forms.RadioButton()
        Me.RdbLE = New System.Windows.Forms.RadioButton()
        Me.ListGradesL = New System.Windows.Forms.ListBox()
        Me.BtnResetL = New System.Windows.Forms.Button()
        Me.LabelA = New System.Windows.Forms.Label()
        Me.TxtTitleL = New System.Windows.Forms.TextBox()
        Me.LabelB = New System.Windows.Forms.Label()
        Me.LblPlaceholderL = New System.Windows.Forms.Label()
        Me.LabelD = New System.Windows.Forms.Label()
        Me.LabelE = New System.Windows.Forms.Label()
        Me.lblAvg = New System.Windows.Forms.Label()
        Me.LabelC = New System.Windows.Forms.Label()
        Me.PnlAvgL = New System.Windows.Forms.Panel()
        Me.LinAvgL = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnLM = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.BtnLS = New System.Windows.Forms.Button()
        Me.PnlLarge = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PnlSmall.SuspendLayout()
        Me.PnlAvgS.SuspendLayout()
        CType(Me.LinAvgS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlMed.SuspendLayout()
        Me.PnlAvgM.SuspendLayout()
        CType(Me.LinAvgM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlAvgL.SuspendLayout()
        CType(Me.LinAvgL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlLarge.SuspendLayout()
        Me.SuspendLayout()
        '
        'PnlSmall
        '
        Me.PnlSmall.Controls.Add(Me.BtnSL)
        Me.PnlSmall.Controls.Add(Me.BtnSM)
        Me.PnlSmall.Controls.Add(Me.Button4)
        Me.PnlSmall.Controls.Add(Me.Label2)
        Me.PnlSmall.Controls.Add(Me.PnlAvgS)
        Me.PnlSmall.Controls.Add(Me.Label3)
        Me.PnlSmall.Controls.Add(Me.Label4)
        Me.PnlSmall.Controls.Add(Me.Label5)
        Me.PnlSmall.Controls.Add(Me.Label6)
        Me.PnlSmall.Controls.Add(Me.LblPlaceholderS)
        Me.PnlSmall.Controls.Add(Me.Label8)
        Me.PnlSmall.Controls.Add(Me.TxtTitleS)
        Me.PnlSmall.Controls.Add(Me.Label9)
        Me.PnlSmall.Controls.Add(Me.BtnResetS)
        Me.PnlSmall.Controls.Add(Me.ListGradesS)
        Me.PnlSmall.Controls.Add(Me.RdbSE)
        Me.PnlSmall.Controls.Add(Me.RdbSD)
        Me.PnlSmall.Controls.Add(Me.RdbSC)
        Me.PnlSmall.Controls.Add(Me.RdbSB)
        Me.PnlSmall.Controls.Add(Me.RdbSA)
        Me.PnlSmall.Controls.Add(Me.BtnAddGradeS)
        Me.PnlSmall.Controls.Add(Me.TxtIncrementS)
        Me.PnlSmall.Location = New System.Drawing.Point(-1, 2)
        Me.PnlSmall.Name = "PnlSmall"
        Me.PnlSmall.Size = New System.Drawing.Size(604, 570)
        Me.PnlSmall.TabIndex = 35
        '
        'BtnSL
        '
        Me.BtnSL.Location = New System.Drawing.Point(541, 14)
        Me.BtnSL.Name = "BtnSL"
        Me.BtnSL.Size = New System.Drawing.Size(35, 45)
        Me.BtnSL.TabIndex = 55
        Me.BtnSL.Text = "L"
        Me.BtnSL.UseVisualStyleBackColor = True
        '
        'BtnSM
        '
        Me.BtnSM.Location = New System.Drawing.Point(498, 14)
        Me.BtnSM.Name = "BtnSM"
        Me.BtnSM.Size = New System.Drawing.Size(35, 45)
        Me.BtnSM.TabIndex = 54
        Me.BtnSM.Text = "M"
        Me.BtnSM.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Button4.Location = New System.Drawing.Point(457, 14)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(35, 45)
        Me.Button4.TabIndex = 53
        Me.Button4.Text = "S"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(144, 403)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(364, 91)
        Me.Label2.TabIndex = 52
        Me.Label2.Text = "This average is unweighted and a guide. Teacher discretion must have final say"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PnlAvgS
        '
        Me.PnlAvgS.BackColor = System.Drawing.Color.White
        Me.PnlAvgS.Controls.Add(Me.LinAvgS)
        Me.PnlAvgS.Location = New System.Drawing.Point(133, 333)
        Me.PnlAvgS.Name = "PnlAvgS"
        Me.PnlAvgS.Size = New System.Drawing.Size(400, 39)
        Me.PnlAvgS.TabIndex = 47
        '
        'LinAvgS
        '
        Me.LinAvgS.BackColor = System.Drawing.Color.Blue
        Me.LinAvgS.Location = New System.Drawing.Point(93, 0)
        Me.LinAvgS.Name = "LinAvgS"
        Me.LinAvgS.Size = New System.Drawing.Size(10, 67)
        Me.LinAvgS.TabIndex = 32
        Me.LinAvgS.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(317, 293)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 37)
        Me.Label3.TabIndex = 51
        Me.Label3.Text = "C"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(242, 375)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(170, 25)
        Me.Label4.TabIndex = 46
        Me.Label4.Text = "Average Grade"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(505, 293)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 37)
        Me.Label5.TabIndex = 50
        Me.Label5.Text = "E"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(417, 293)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 37)
        Me.Label6.TabIndex = 49
        Me.Label6.Text = "D"
        '
        'LblPlaceholderS
        '
        Me.LblPlaceholderS.AutoSize = True
        Me.LblPlaceholderS.BackColor = System.Drawing.Color.White
        Me.LblPlaceholderS.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LblPlaceholderS.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPlaceholderS.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.LblPlaceholderS.Location = New System.Drawing.Point(123, 88)
        Me.LblPlaceholderS.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.LblPlaceholderS.Name = "LblPlaceholderS"
        Me.LblPlaceholderS.Size = New System.Drawing.Size(192, 31)
        Me.LblPlaceholderS.TabIndex = 43
        Me.LblPlaceholderS.Text = "Title (Optional)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(219, 293)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 37)
        Me.Label8.TabIndex = 48
        Me.Label8.Text = "B"
        '
        'TxtTitleS
        '
        Me.TxtTitleS.AllowDrop = True
        Me.TxtTitleS.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtTitleS.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTitleS.Location = New System.Drawing.Point(117, 82)
        Me.TxtTitleS.Margin = New System.Windows.Forms.Padding(6)
        Me.TxtTitleS.Name = "TxtTitleS"
        Me.TxtTitleS.Size = New System.Drawing.Size(391, 44)
        Me.TxtTitleS.TabIndex = 42
        Me.TxtTitleS.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(126, 293)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 37)
        Me.Label9.TabIndex = 45
        Me.Label9.Text = "A"
        '
        'BtnResetS
        '
        Me.BtnResetS.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnResetS.Font = New System.Drawing.Font("Tahoma", 7.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnResetS.Location = New System.Drawing.Point(352, 220)
        Me.BtnResetS.Margin = New System.Windows.Forms.Padding(6)
        Me.BtnResetS.Name = "BtnResetS"
        Me.BtnResetS.Size = New System.Drawing.Size(115, 40)
        Me.BtnResetS.TabIndex = 41
        Me.BtnResetS.Text = "RESET"
        Me.BtnResetS.UseVisualStyleBackColor = True
        '
        'ListGradesS
        '
        Me.ListGradesS.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListGradesS.FormattingEnabled = True
        Me.ListGradesS.ItemHeight = 31
        Me.ListGradesS.Location = New System.Drawing.Point(12, 200)
        Me.ListGradesS.Margin = New System.Windows.Forms.Padding(6)
        Me.ListGradesS.Name = "ListGradesS"
        Me.ListGradesS.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.ListGradesS.Size = New System.Drawing.Size(104, 283)
        Me.ListGradesS.TabIndex = 40
        '
        'RdbSE
        '
        Me.RdbSE.AutoSize = True
        Me.RdbSE.BackColor = System.Drawing.Color.White
        Me.RdbSE.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdbSE.Location = New System.Drawing.Point(444, 147)
        Me.RdbSE.Margin = New System.Windows.Forms.Padding(6)
        Me.RdbSE.Name = "RdbSE"
        Me.RdbSE.Size = New System.Drawing.Size(69, 41)
        Me.RdbSE.TabIndex = 39
        Me.RdbSE.TabStop = True
        Me.RdbSE.Text = "E"
        Me.RdbSE.UseVisualStyleBackColor = False
        '
        'RdbSD
        '
        Me.RdbSD.AutoSize = True
        Me.RdbSD.BackColor = System.Drawing.Color.White
        Me.RdbSD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdbSD.Location = New System.Drawing.Point(361, 147)
        Me.RdbSD.Margin = New System.Windows.Forms.Padding(6)
        Me.RdbSD.Name = "RdbSD"
        Me.RdbSD.Size = New System.Drawing.Size(71, 41)
        Me.RdbSD.TabIndex = 38
        Me.RdbSD.TabStop = True
        Me.RdbSD.Text = "D"
        Me.RdbSD.UseVisualStyleBackColor = False
        '
        'RdbSC
        '
        Me.RdbSC.AutoSize = True
        Me.RdbSC.BackColor = System.Drawing.Color.White
        Me.RdbSC.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdbSC.Location = New System.Drawing.Point(278, 147)
        Me.RdbSC.Margin = New System.Windows.Forms.Padding(6)
        Me.RdbSC.Name = "RdbSC"
        Me.RdbSC.Size = New System.Drawing.Size(71, 41)
        Me.RdbSC.TabIndex = 37
        Me.RdbSC.TabStop = True
        Me.RdbSC.Text = "C"
        Me.RdbSC.UseVisualStyleBackColor = False
        '
        'RdbSB
        '
        Me.RdbSB.AutoSize = True
        Me.RdbSB.BackColor = System.Drawing.Color.White
        Me.RdbSB.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdbSB.Location = New System.Drawing.Point(197, 147)
        Me.RdbSB.Margin = New System.Windows.Forms.Padding(6)
        Me.RdbSB.Name = "RdbSB"
        Me.RdbSB.Size = New System.Drawing.Size(69, 41)
        Me.RdbSB.TabIndex = 36
        Me.RdbSB.TabStop = True
        Me.RdbSB.Text = "B"
        Me.RdbSB.UseVisualStyleBackColor = False
        '
        'RdbSA
        '
        Me.RdbSA.AutoSize = True
        Me.RdbSA.BackColor = System.Drawing.Color.White
        Me.RdbSA.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdbSA.Location = New System.Drawing.Point(115, 147)
        Me.RdbSA.Margin = New System.Windows.Forms.Padding(6)
        Me.RdbSA.Name = "RdbSA"
        Me.RdbSA.Size = New System.Drawing.Size(70, 41)
        Me.RdbSA.TabIndex = 35
        Me.RdbSA.TabStop = True
        Me.RdbSA.Text = "A"
        Me.RdbSA.UseVisualStyleBackColor = False
        '
        'BtnAddGradeS
        '
        Me.BtnAddGradeS.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnAddGradeS.Font = New System.Drawing.Font("Tahoma", 10.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAddGradeS.Location = New System.Drawing.Point(133, 211)
        Me.BtnAddGradeS.Margin = New System.Windows.Forms.Padding(6)
        Me.BtnAddGradeS.Name = "BtnAddGradeS"
        Me.BtnAddGradeS.Size = New System.Drawing.Size(176, 49)
        Me.BtnAddGradeS.TabIndex = 34
        Me.BtnAddGradeS.Text = "Add Grade"
        Me.BtnAddGradeS.UseVisualStyleBackColor = True
        '
        'TxtIncrementS
        '
        Me.TxtIncrementS.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TxtIncrementS.Enabled = False
        Me.TxtIncrementS.Font = New System.Drawing.Font("Perpetua Titling MT", 10.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIncrementS.Location = New System.Drawing.Point(23, 19)
        Me.TxtIncrementS.Margin = New System.Windows.Forms.Padding(6)
        Me.TxtIncrementS.Name = "TxtIncrementS"
        Me.TxtIncrementS.ReadOnly = True
        Me.TxtIncrementS.Size = New System.Drawing.Size(60, 40)
        Me.TxtIncrementS.TabIndex = 33
        Me.TxtIncrementS.Text = "1"
        Me.TxtIncrementS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PnlMed
        '
        Me.PnlMed.Controls.Add(Me.BtnML)
        Me.PnlMed.Controls.Add(Me.BtnMS)
        Me.PnlMed.Controls.Add(Me.Button8)
        Me.PnlMed.Controls.Add(Me.Label10)
        Me.PnlMed.Controls.Add(Me.PnlAvgM)
        Me.PnlMed.Controls.Add(Me.Label11)
        Me.PnlMed.Controls.Add(Me.Label12)
        Me.PnlMed.Controls.Add(Me.Label13)
        Me.PnlMed.Controls.Add(Me.Label14)
        Me.PnlMed.Controls.Add(Me.LblPlaceholderM)
        Me.PnlMed.Controls.Add(Me.Label16)
        Me.PnlMed.Controls.Add(Me.TxtTitleM)
        Me.PnlMed.Controls.Add(Me.Label17)
        Me.PnlMed.Controls.Add(Me.BtnResetM)
        Me.PnlMed.Controls.Add(Me.ListGradesM)
        Me.PnlMed.Controls.Add(Me.RdbME)
        Me.PnlMed.Controls.Add(Me.RdbMD)
        Me.PnlMed.Controls.Add(Me.RdbMC)
        Me.PnlMed.Controls.Add(Me.RdbMB)
        Me.PnlMed.Controls.Add(Me.RdbMA)
        Me.PnlMed.Controls.Add(Me.BtnAddGradeM)
        Me.PnlMed.Controls.Add(Me.TxtIncrementM)
        Me.PnlMed.Location = New System.Drawing.Point(4, 2)
        Me.PnlMed.Name = "PnlMed"
        Me.PnlMed.Size = New System.Drawing.Size(999, 792)
        Me.PnlMed.TabIndex = 57
        '
        'BtnML
        '
        Me.BtnML.Location = New System.Drawing.Point(941, 20)
        Me.BtnML.Name = "BtnML"
        Me.BtnML.Size = New System.Drawing.Size(35, 45)
        Me.BtnML.TabIndex = 55
        Me.BtnML.Text = "L"
        Me.BtnML.UseVisualStyleBackColor = True
        '
        'BtnMS
        '
        Me.BtnMS.Location = New System.Drawing.Point(861, 20)
        Me.BtnMS.Name = "BtnMS"
        Me.BtnMS.Size = New System.Drawing.Size(35, 45)
        Me.BtnMS.TabIndex = 54
        Me.BtnMS.Text = "S"
        Me.BtnMS.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Button8.Location = New System.Drawing.Point(900, 19)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(35, 45)
        Me.Button8.TabIndex = 53
        Me.Button8.Text = "M"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(287, 605)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(534, 119)
        Me.Label10.TabIndex = 52
        Me.Label10.Text = "This average is unweighted and a guide. Teacher discretion must have final say"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PnlAvgM
        '
        Me.PnlAvgM.BackColor = System.Drawing.Color.White
        Me.PnlAvgM.Controls.Add(Me.LinAvgM)
        Me.PnlAvgM.Location = New System.Drawing.Point(196, 508)
        Me.PnlAvgM.Name = "PnlAvgM"
        Me.PnlAvgM.Size = New System.Drawing.Size(700, 44)
        Me.PnlAvgM.TabIndex = 47
        '
        'LinAvgM
        '
        Me.LinAvgM.BackColor = System.Drawing.Color.Blue
        Me.LinAvgM.Location = New System.Drawing.Point(93, 0)
        Me.LinAvgM.Name = "LinAvgM"
        Me.LinAvgM.Size = New System.Drawing.Size(10, 67)
        Me.LinAvgM.TabIndex = 32
        Me.LinAvgM.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(522, 454)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(54, 51)
        Me.Label11.TabIndex = 51
        Me.Label11.Text = "C"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(419, 555)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(246, 37)
        Me.Label12.TabIndex = 46
        Me.Label12.Text = "Average Grade"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(867, 454)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(52, 51)
        Me.Label13.TabIndex = 50
        Me.Label13.Text = "E"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(701, 454)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(54, 51)
        Me.Label14.TabIndex = 49
        Me.Label14.Text = "D"
        '
        'LblPlaceholderM
        '
        Me.LblPlaceholderM.AutoSize = True
        Me.LblPlaceholderM.BackColor = System.Drawing.Color.White
        Me.LblPlaceholderM.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LblPlaceholderM.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPlaceholderM.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.LblPlaceholderM.Location = New System.Drawing.Point(202, 113)
        Me.LblPlaceholderM.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.LblPlaceholderM.Name = "LblPlaceholderM"
        Me.LblPlaceholderM.Size = New System.Drawing.Size(261, 42)
        Me.LblPlaceholderM.TabIndex = 43
        Me.LblPlaceholderM.Text = "Title (Optional)"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(350, 454)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(52, 51)
        Me.Label16.TabIndex = 48
        Me.Label16.Text = "B"
        '
        'TxtTitleM
        '
        Me.TxtTitleM.AllowDrop = True
        Me.TxtTitleM.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtTitleM.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTitleM.Location = New System.Drawing.Point(196, 104)
        Me.TxtTitleM.Margin = New System.Windows.Forms.Padding(6)
        Me.TxtTitleM.Name = "TxtTitleM"
        Me.TxtTitleM.Size = New System.Drawing.Size(672, 56)
        Me.TxtTitleM.TabIndex = 42
        Me.TxtTitleM.TabStop = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(185, 454)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(52, 51)
        Me.Label17.TabIndex = 45
        Me.Label17.Text = "A"
        '
        'BtnResetM
        '
        Me.BtnResetM.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnResetM.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnResetM.Location = New System.Drawing.Point(599, 276)
        Me.BtnResetM.Margin = New System.Windows.Forms.Padding(6)
        Me.BtnResetM.Name = "BtnResetM"
        Me.BtnResetM.Size = New System.Drawing.Size(134, 51)
        Me.BtnResetM.TabIndex = 41
        Me.BtnResetM.Text = "RESET"
        Me.BtnResetM.UseVisualStyleBackColor = True
        '
        'ListGradesM
        '
        Me.ListGradesM.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListGradesM.FormattingEnabled = True
        Me.ListGradesM.ItemHeight = 42
        Me.ListGradesM.Location = New System.Drawing.Point(25, 260)
        Me.ListGradesM.Margin = New System.Windows.Forms.Padding(6)
        Me.ListGradesM.Name = "ListGradesM"
        Me.ListGradesM.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.ListGradesM.Size = New System.Drawing.Size(151, 424)
        Me.ListGradesM.TabIndex = 40
        '
        'RdbME
        '
        Me.RdbME.AutoSize = True
        Me.RdbME.BackColor = System.Drawing.Color.White
        Me.RdbME.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdbME.Location = New System.Drawing.Point(728, 168)
        Me.RdbME.Margin = New System.Windows.Forms.Padding(6)
        Me.RdbME.Name = "RdbME"
        Me.RdbME.Size = New System.Drawing.Size(87, 59)
        Me.RdbME.TabIndex = 39
        Me.RdbME.TabStop = True
        Me.RdbME.Text = "E"
        Me.RdbME.UseVisualStyleBackColor = False
        '
        'RdbMD
        '
        Me.RdbMD.AutoSize = True
        Me.RdbMD.BackColor = System.Drawing.Color.White
        Me.RdbMD.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdbMD.Location = New System.Drawing.Point(598, 168)
        Me.RdbMD.Margin = New System.Windows.Forms.Padding(6)
        Me.RdbMD.Name = "RdbMD"
        Me.RdbMD.Size = New System.Drawing.Size(90, 59)
        Me.RdbMD.TabIndex = 38
        Me.RdbMD.TabStop = True
        Me.RdbMD.Text = "D"
        Me.RdbMD.UseVisualStyleBackColor = False
        '
        'RdbMC
        '
        Me.RdbMC.AutoSize = True
        Me.RdbMC.BackColor = System.Drawing.Color.White
        Me.RdbMC.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdbMC.Location = New System.Drawing.Point(469, 168)
        Me.RdbMC.Margin = New System.Windows.Forms.Padding(6)
        Me.RdbMC.Name = "RdbMC"
        Me.RdbMC.Size = New System.Drawing.Size(90, 59)
        Me.RdbMC.TabIndex = 37
        Me.RdbMC.TabStop = True
        Me.RdbMC.Text = "C"
        Me.RdbMC.UseVisualStyleBackColor = False
        '
        'RdbMB
        '
        Me.RdbMB.AutoSize = True
        Me.RdbMB.BackColor = System.Drawing.Color.White
        Me.RdbMB.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdbMB.Location = New System.Drawing.Point(342, 168)
        Me.RdbMB.Margin = New System.Windows.Forms.Padding(6)
        Me.RdbMB.Name = "RdbMB"
        Me.RdbMB.Size = New System.Drawing.Size(87, 59)
        Me.RdbMB.TabIndex = 36
        Me.RdbMB.TabStop = True
        Me.RdbMB.Text = "B"
        Me.RdbMB.UseVisualStyleBackColor = False
        '
        'RdbMA
        '
        Me.RdbMA.AutoSize = True
        Me.RdbMA.BackColor = System.Drawing.Color.White
        Me.RdbMA.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdbMA.Location = New System.Drawing.Point(218, 168)
        Me.RdbMA.Margin = New System.Windows.Forms.Padding(6)
        Me.RdbMA.Name = "RdbMA"
        Me.RdbMA.Size = New System.Drawing.Size(87, 59)
        Me.RdbMA.TabIndex = 35
        Me.RdbMA.TabStop = True
        Me.RdbMA.Text = "A"
        Me.RdbMA.UseVisualStyleBackColor = False
        '
        'BtnAddGradeM
        '
        Me.BtnAddGradeM.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnAddGradeM.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAddGradeM.Location = New System.Drawing.Point(281, 259)
        Me.BtnAddGradeM.Margin = New System.Windows.Forms.Padding(6)
        Me.BtnAddGradeM.Name = "BtnAddGradeM"
        Me.BtnAddGradeM.Size = New System.Drawing.Size(197, 68)
        Me.BtnAddGradeM.TabIndex = 34
        Me.BtnAddGradeM.Text = "Add Grade"
        Me.BtnAddGradeM.UseVisualStyleBackColor = True
        '
        'TxtIncrementM
        '
        Me.TxtIncrementM.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TxtIncrementM.Enabled = False
        Me.TxtIncrementM.Font = New System.Drawing.Font("Perpetua Titling MT", 13.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIncrementM.Location = New System.Drawing.Point(23, 19)
        Me.TxtIncrementM.Margin = New System.Windows.Forms.Padding(6)
        Me.TxtIncrementM.Name = "TxtIncrementM"
        Me.TxtIncrementM.ReadOnly = True
        Me.TxtIncrementM.Size = New System.Drawing.Size(83, 52)
        Me.TxtIncrementM.TabIndex = 33
        Me.TxtIncrementM.Text = "1"
        Me.TxtIncrementM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtIncrementL
        '
        Me.TxtIncrementL.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TxtIncrementL.Enabled = False
        Me.TxtIncrementL.Font = New System.Drawing.Font("Perpetua Titling MT", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIncrementL.Location = New System.Drawing.Point(23, 19)
        Me.TxtIncrementL.Margin = New System.Windows.Forms.Padding(6)
        Me.TxtIncrementL.Name = "TxtIncrementL"
        Me.TxtIncrementL.ReadOnly = True
        Me.TxtIncrementL.Size = New System.Drawing.Size(98, 77)
        Me.TxtIncrementL.TabIndex = 33
        Me.TxtIncrementL.Text = "1"
        Me.TxtIncrementL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnAddGradeL
        '
        Me.BtnAddGradeL.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnAddGradeL.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAddGradeL.Location = New System.Drawing.Point(396, 339)
        Me.BtnAddGradeL.Margin = New System.Windows.Forms.Padding(6)
        Me.BtnAddGradeL.Name = "BtnAddGradeL"
        Me.BtnAddGradeL.Size = New System.Drawing.Size(267, 93)
        Me.BtnAddGradeL.TabIndex = 34
        Me.BtnAddGradeL.Text = "Add Grade"
        Me.BtnAddGradeL.UseVisualStyleBackColor = True
        '
        'RdbLA
        '
        Me.RdbLA.AutoSize = True
        Me.RdbLA.BackColor = System.Drawing.Color.White
        Me.RdbLA.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdbLA.Location = New System.Drawing.Point(318, 237)
        Me.RdbLA.Margin = New System.Windows.Forms.Padding(6)
        Me.RdbLA.Name = "RdbLA"
        Me.RdbLA.Size = New System.Drawing.Size(99, 71)
        Me.RdbLA.TabIndex = 35
        Me.RdbLA.TabStop = True
        Me.RdbLA.Text = "A"
        Me.RdbLA.UseVisualStyleBackColor = False
        '
        'RdbLB
        '
        Me.RdbLB.AutoSize = True
        Me.RdbLB.BackColor = System.Drawing.Color.White
        Me.RdbLB.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdbLB.Location = New System.Drawing.Point(497, 237)
        Me.RdbLB.Margin = New System.Windows.Forms.Padding(6)
        Me.RdbLB.Name = "RdbLB"
        Me.RdbLB.Size = New System.Drawing.Size(99, 71)
        Me.RdbLB.TabIndex = 36
        Me.RdbLB.TabStop = True
        Me.RdbLB.Text = "B"
        Me.RdbLB.UseVisualStyleBackColor = False
        '
        'RdbLC
        '
        Me.RdbLC.AutoSize = True
        Me.RdbLC.BackColor = System.Drawing.Color.White
        Me.RdbLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdbLC.Location = New System.Drawing.Point(667, 237)
        Me.RdbLC.Margin = New System.Windows.Forms.Padding(6)
        Me.RdbLC.Name = "RdbLC"
        Me.RdbLC.Size = New System.Drawing.Size(102, 71)
        Me.RdbLC.TabIndex = 37
        Me.RdbLC.TabStop = True
        Me.RdbLC.Text = "C"
        Me.RdbLC.UseVisualStyleBackColor = False
        '
        'RdbLD
        '
        Me.RdbLD.AutoSize = True
        Me.RdbLD.BackColor = System.Drawing.Color.White
        Me.RdbLD.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdbLD.Location = New System.Drawing.Point(846, 237)
        Me.RdbLD.Margin = New System.Windows.Forms.Padding(6)
        Me.RdbLD.Name = "RdbLD"
        Me.RdbLD.Size = New System.Drawing.Size(102, 71)
        Me.RdbLD.TabIndex = 38
        Me.RdbLD.TabStop = True
        Me.RdbLD.Text = "D"
        Me.RdbLD.UseVisualStyleBackColor = False
        '
        'RdbLE
        '
        Me.RdbLE.AutoSize = True
        Me.RdbLE.BackColor = System.Drawing.Color.White
        Me.RdbLE.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdbLE.Location = New System.Drawing.Point(1035, 237)
        Me.RdbLE.Margin = New System.Windows.Forms.Padding(6)
        Me.RdbLE.Name = "RdbLE"
        Me.RdbLE.Size = New System.Drawing.Size(99, 71)
        Me.RdbLE.TabIndex = 39
        Me.RdbLE.TabStop = True
        Me.RdbLE.Text = "E"
        Me.RdbLE.UseVisualStyleBackColor = False
        '
        'ListGradesL
        '
        Me.ListGradesL.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListGradesL.FormattingEnabled = True
        Me.ListGradesL.ItemHeight = 63
        Me.ListGradesL.Location = New System.Drawing.Point(51, 324)
        Me.ListGradesL.Margin = New System.Windows.Forms.Padding(6)
        Me.ListGradesL.Name = "ListGradesL"
        Me.ListGradesL.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.ListGradesL.Size = New System.Drawing.Size(210, 634)
        Me.ListGradesL.TabIndex = 40
        '
        'BtnResetL
        '
        Me.BtnResetL.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnResetL.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnResetL.Location = New System.Drawing.Point(822, 375)
        Me.BtnResetL.Margin = New System.Windows.Forms.Padding(6)
        Me.BtnResetL.Name = "BtnResetL"
        Me.BtnResetL.Size = New System.Drawing.Size(220, 57)
        Me.BtnResetL.TabIndex = 41
        Me.BtnResetL.Text = "RESET"
        Me.BtnResetL.UseVisualStyleBackColor = True
        '
        'LabelA
        '
        Me.LabelA.AutoSize = True
        Me.LabelA.BackColor = System.Drawing.Color.Transparent
        Me.LabelA.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelA.Location = New System.Drawing.Point(270, 630)
        Me.LabelA.Name = "LabelA"
        Me.LabelA.Size = New System.Drawing.Size(69, 67)
        Me.LabelA.TabIndex = 45
        Me.LabelA.Text = "A"
        '
        'TxtTitleL
        '
        Me.TxtTitleL.AllowDrop = True
        Me.TxtTitleL.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtTitleL.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTitleL.Location = New System.Drawing.Point(299, 138)
        Me.TxtTitleL.Margin = New System.Windows.Forms.Padding(6)
        Me.TxtTitleL.Name = "TxtTitleL"
        Me.TxtTitleL.Size = New System.Drawing.Size(879, 87)
        Me.TxtTitleL.TabIndex = 42
        Me.TxtTitleL.TabStop = False
        '
        'LabelB
        '
        Me.LabelB.AutoSize = True
        Me.LabelB.BackColor = System.Drawing.Color.Transparent
        Me.LabelB.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelB.Location = New System.Drawing.Point(510, 630)
        Me.LabelB.Name = "LabelB"
        Me.LabelB.Size = New System.Drawing.Size(69, 67)
        Me.LabelB.TabIndex = 48
        Me.LabelB.Text = "B"
        '
        'LblPlaceholderL
        '
        Me.LblPlaceholderL.AutoSize = True
        Me.LblPlaceholderL.BackColor = System.Drawing.Color.White
        Me.LblPlaceholderL.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LblPlaceholderL.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPlaceholderL.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.LblPlaceholderL.Location = New System.Drawing.Point(310, 166)
        Me.LblPlaceholderL.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.LblPlaceholderL.Name = "LblPlaceholderL"
        Me.LblPlaceholderL.Size = New System.Drawing.Size(297, 48)
        Me.LblPlaceholderL.TabIndex = 43
        Me.LblPlaceholderL.Text = "Title (Optional)"
        '
        'LabelD
        '
        Me.LabelD.AutoSize = True
        Me.LabelD.BackColor = System.Drawing.Color.Transparent
        Me.LabelD.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelD.Location = New System.Drawing.Point(1013, 630)
        Me.LabelD.Name = "LabelD"
        Me.LabelD.Size = New System.Drawing.Size(73, 67)
        Me.LabelD.TabIndex = 49
        Me.LabelD.Text = "D"
        '
        'LabelE
        '
        Me.LabelE.AutoSize = True
        Me.LabelE.BackColor = System.Drawing.Color.Transparent
        Me.LabelE.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelE.Location = New System.Drawing.Point(1253, 630)
        Me.LabelE.Name = "LabelE"
        Me.LabelE.Size = New System.Drawing.Size(69, 67)
        Me.LabelE.TabIndex = 50
        Me.LabelE.Text = "E"
        '
        'lblAvg
        '
        Me.lblAvg.AutoSize = True
        Me.lblAvg.BackColor = System.Drawing.Color.Transparent
        Me.lblAvg.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAvg.Location = New System.Drawing.Point(635, 756)
        Me.lblAvg.Name = "lblAvg"
        Me.lblAvg.Size = New System.Drawing.Size(326, 51)
        Me.lblAvg.TabIndex = 46
        Me.lblAvg.Text = "Average Grade"
        '
        'LabelC
        '
        Me.LabelC.AutoSize = True
        Me.LabelC.BackColor = System.Drawing.Color.Transparent
        Me.LabelC.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelC.Location = New System.Drawing.Point(762, 630)
        Me.LabelC.Name = "LabelC"
        Me.LabelC.Size = New System.Drawing.Size(73, 67)
        Me.LabelC.TabIndex = 51
        Me.LabelC.Text = "C"
        '
        'PnlAvgL
        '
        Me.PnlAvgL.BackColor = System.Drawing.Color.White
        Me.PnlAvgL.Controls.Add(Me.LinAvgL)
        Me.PnlAvgL.Location = New System.Drawing.Point(290, 700)
        Me.PnlAvgL.Name = "PnlAvgL"
        Me.PnlAvgL.Size = New System.Drawing.Size(1000, 39)
        Me.PnlAvgL.TabIndex = 47
        '
        'LinAvgL
        '
        Me.LinAvgL.BackColor = System.Drawing.Color.Blue
        Me.LinAvgL.Location = New System.Drawing.Point(377, 3)
        Me.LinAvgL.Name = "LinAvgL"
        Me.LinAvgL.Size = New System.Drawing.Size(10, 139)
        Me.LinAvgL.TabIndex = 32
        Me.LinAvgL.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(515, 819)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(609, 159)
        Me.Label1.TabIndex = 52
        Me.Label1.Text = "This average is unweighted and a guide. Teacher discretion must have final say"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnLM
        '
        Me.BtnLM.Location = New System.Drawing.Point(1332, 9)
        Me.BtnLM.Name = "BtnLM"
        Me.BtnLM.Size = New System.Drawing.Size(35, 45)
        Me.BtnLM.TabIndex = 57
        Me.BtnLM.Text = "M"
        Me.BtnLM.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Button7.Location = New System.Drawing.Point(1375, 9)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(35, 45)
        Me.Button7.TabIndex = 58
        Me.Button7.Text = "L"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'BtnLS
        '
        Me.BtnLS.Location = New System.Drawing.Point(1291, 9)
        Me.BtnLS.Name = "BtnLS"
        Me.BtnLS.Size = New System.Drawing.Size(35, 45)
        Me.BtnLS.TabIndex = 59
        Me.BtnLS.Text = "S"
        Me.BtnLS.UseVisualStyleBackColor = True
        '
        'PnlLarge
        '
        Me.PnlLarge.Controls.Add(Me.Label7)
        Me.PnlLarge.Controls.Add(Me.BtnLS)
        Me.PnlLarge.Controls.Add(Me.Button7)
        Me.PnlLarge.Controls.Add(Me.BtnLM)
        Me.PnlLarge.Controls.Add(Me.Label1)
        Me.PnlLarge.Controls.Add(Me.PnlAvgL)
        Me.PnlLarge.Controls.Add(Me.LabelC)
        Me.PnlLarge.Controls.Add(Me.lblAvg)
        Me.PnlLarge.Controls.Add(Me.LabelE)
        Me.PnlLarge.Controls.Add(Me.LabelD)
        Me.PnlLarge.Controls.Add(Me.LblPlaceholderL)
        Me.PnlLarge.Controls.Add(Me.LabelB)
        Me.PnlLarge.Controls.Add(Me.TxtTitleL)
        Me.PnlLarge.Controls.Add(Me.LabelA)
        Me.PnlLarge.Controls.Add(Me.BtnResetL)
        Me.PnlLarge.Controls.Add(Me.ListGradesL)
        Me.PnlLarge.Controls.Add(Me.RdbLE)
        Me.PnlLarge.Controls.Add(Me.RdbLD)
        Me.PnlLarge.Controls.Add(Me.RdbLC)
        Me.PnlLarge.Controls.Add(Me.RdbLB)
        Me.PnlLarge.Controls.Add(Me.RdbLA)
        Me.PnlLarge.Controls.Add(Me.BtnAddGradeL)
        Me.PnlLarge.Controls.Add(Me.TxtIncrementL)
        Me.PnlLarge.Location = New System.Drawing.Point(3, 2)
        Me.PnlLarge.Name = "PnlLarge"
        Me.PnlLarge.Size = New System.Drawing.Size(1413, 1068)
        Me.PnlLarge.TabIndex = 33
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(1327, 1027)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(117, 31)
        Me.Label7.TabIndex = 60
        Me.Label7.Text = "v0.3.0"
        '
        'FrmAddGrade
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 25.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1474, 1135)
        Me.Controls.Add(Me.PnlSmall)
        Me.Controls.Add(Me.PnlMed)
        Me.Controls.Add(Me.PnlLarge)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(6)
        Me.Name = "FrmAddGrade"
        Me.Text = "Grade Averager"
        Me.PnlSmall.ResumeLayout(False)
        Me.PnlSmall.PerformLayout()
        Me.PnlAvgS.ResumeLayout(False)
        CType(Me.LinAvgS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlMed.ResumeLayout(False)
        Me.PnlMed.PerformLayout()
        Me.PnlAvgM.ResumeLayout(False)
        CType(Me.LinAvgM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlAvgL.ResumeLayout(False)
        CType(Me.LinAvgL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlLarge.ResumeLayout(False)
        Me.PnlLarge.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PnlSmall As System.Windows.Forms.Panel
    Friend WithEvents BtnSL As System.Windows.Forms.Button
    Friend WithEvents BtnSM As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PnlAvgS As System.Windows.Forms.Panel
    Friend WithEvents LinAvgS As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LblPlaceholderS As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtTitleS As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents BtnResetS As System.Windows.Forms.Button
    Friend WithEvents ListGradesS As System.Windows.Forms.ListBox
    Friend WithEvents RdbSE As System.Windows.Forms.RadioButton
    Friend WithEvents RdbSD As System.Windows.Forms.RadioButton
    Friend WithEvents RdbSC As System.Windows.Forms.RadioButton
    Friend WithEvents RdbSB As System.Windows.Forms.RadioButton
    Friend WithEvents RdbSA As System.Windows.Forms.RadioButton
    Friend WithEvents BtnAddGradeS As System.Windows.Forms.Button
    Friend WithEvents TxtIncrementS As System.Windows.Forms.TextBox
    Friend WithEvents PnlMed As System.Windows.Forms.Panel
    Friend WithEvents BtnML As System.Windows.Forms.Button
    Friend WithEvents BtnMS As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PnlAvgM As System.Windows.Forms.Panel
    Friend WithEvents LinAvgM As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents LblPlaceholderM As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TxtTitleM As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents BtnResetM As System.Windows.Forms.Button
    Friend WithEvents ListGradesM As System.Windows.Forms.ListBox
    Friend WithEvents RdbME As System.Windows.Forms.RadioButton
    Friend WithEvents RdbMD As System.Windows.Forms.RadioButton
    Friend WithEvents RdbMC As System.Windows.Forms.RadioButton
    Friend WithEvents RdbMB As System.Windows.Forms.RadioButton
    Friend WithEvents RdbMA As System.Windows.Forms.RadioButton
    Friend WithEvents BtnAddGradeM As System.Windows.Forms.Button
    Friend WithEvents TxtIncrementM As System.Windows.Forms.TextBox
    Friend WithEvents TxtIncrementL As System.Windows.Forms.TextBox
    Friend WithEvents BtnAddGradeL As System.Windows.Forms.Button
    Friend WithEvents RdbLA As System.Windows.Forms.RadioButton
    Friend WithEvents RdbLB As System.Windows.Forms.RadioButton
    Friend WithEvents RdbLC As System.Windows.Forms.RadioButton
    Friend WithEvents RdbLD As System.Windows.Forms.RadioButton
    Friend WithEvents RdbLE As System.Windows.Forms.RadioButton
    Friend WithEvents ListGradesL As System.Windows.Forms.ListBox
    Friend WithEvents BtnResetL As System.Windows.Forms.Button
    Friend WithEvents LabelA As System.Windows.Forms.Label
    Friend WithEvents TxtTitleL As System.Windows.Forms.TextBox
    Friend WithEvents LabelB As System.Windows.Forms.Label
    Friend WithEvents LblPlaceholderL As System.Windows.Forms.Label
    Friend WithEvents LabelD As System.Windows.Forms.Label
    Friend WithEvents LabelE As System.Windows.Forms.Label
    Friend WithEvents lblAvg As System.Windows.Forms.Label
    Friend WithEvents LabelC As System.Windows.Forms.Label
    Friend WithEvents PnlAvgL As System.Windows.Forms.Panel
    Friend WithEvents LinAvgL As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnLM As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents BtnLS As System.Windows.Forms.Button
    Friend WithEvents PnlLarge As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label

End Class
