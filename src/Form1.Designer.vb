<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.tbLibDetail = New System.Windows.Forms.TextBox()
        Me.comboLibrary = New System.Windows.Forms.ComboBox()
        Me.picLogo = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblState = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblDetail_ErrorRate = New System.Windows.Forms.Label()
        Me.lbl_R3_SandP = New System.Windows.Forms.Label()
        Me.lbl_R2_SandP = New System.Windows.Forms.Label()
        Me.lbl_R1_SandP = New System.Windows.Forms.Label()
        Me.lbl_R2_Parallel = New System.Windows.Forms.Label()
        Me.lbl_R1_Parallel = New System.Windows.Forms.Label()
        Me.lbl_R2_Serial = New System.Windows.Forms.Label()
        Me.lbl_R1_Serial = New System.Windows.Forms.Label()
        Me.lbl_R1_single = New System.Windows.Forms.Label()
        Me.picChart_4 = New System.Windows.Forms.PictureBox()
        Me.picChart_3 = New System.Windows.Forms.PictureBox()
        Me.picChart_2 = New System.Windows.Forms.PictureBox()
        Me.picChart_1 = New System.Windows.Forms.PictureBox()
        Me.chkMode_SerialParallel = New System.Windows.Forms.CheckBox()
        Me.chkMode_Parallel = New System.Windows.Forms.CheckBox()
        Me.chkMode_Single = New System.Windows.Forms.CheckBox()
        Me.chkMode_Serial = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblDetail_ErrorValue = New System.Windows.Forms.Label()
        Me.lblDetail_Value = New System.Windows.Forms.Label()
        Me.lblValueCaption = New System.Windows.Forms.Label()
        Me.lstResult = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btGo = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tbDesiredValue = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.picChart_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picChart_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picChart_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picChart_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.tbLibDetail)
        Me.GroupBox1.Controls.Add(Me.comboLibrary)
        Me.GroupBox1.Controls.Add(Me.picLogo)
        Me.GroupBox1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 76)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(209, 303)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Resistor Kit"
        '
        'tbLibDetail
        '
        Me.tbLibDetail.BackColor = System.Drawing.Color.White
        Me.tbLibDetail.Location = New System.Drawing.Point(6, 47)
        Me.tbLibDetail.Multiline = True
        Me.tbLibDetail.Name = "tbLibDetail"
        Me.tbLibDetail.ReadOnly = True
        Me.tbLibDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tbLibDetail.Size = New System.Drawing.Size(197, 245)
        Me.tbLibDetail.TabIndex = 1
        '
        'comboLibrary
        '
        Me.comboLibrary.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "TXT_COMBO_LIB", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.comboLibrary.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboLibrary.FormattingEnabled = True
        Me.comboLibrary.Location = New System.Drawing.Point(6, 21)
        Me.comboLibrary.Name = "comboLibrary"
        Me.comboLibrary.Size = New System.Drawing.Size(197, 23)
        Me.comboLibrary.TabIndex = 0
        Me.comboLibrary.Text = My.MySettings.Default.TXT_COMBO_LIB
        '
        'picLogo
        '
        Me.picLogo.Location = New System.Drawing.Point(0, -71)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(203, 47)
        Me.picLogo.TabIndex = 0
        Me.picLogo.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblState)
        Me.GroupBox2.Controls.Add(Me.ProgressBar1)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.lblDetail_ErrorRate)
        Me.GroupBox2.Controls.Add(Me.lbl_R3_SandP)
        Me.GroupBox2.Controls.Add(Me.lbl_R2_SandP)
        Me.GroupBox2.Controls.Add(Me.lbl_R1_SandP)
        Me.GroupBox2.Controls.Add(Me.lbl_R2_Parallel)
        Me.GroupBox2.Controls.Add(Me.lbl_R1_Parallel)
        Me.GroupBox2.Controls.Add(Me.lbl_R2_Serial)
        Me.GroupBox2.Controls.Add(Me.lbl_R1_Serial)
        Me.GroupBox2.Controls.Add(Me.lbl_R1_single)
        Me.GroupBox2.Controls.Add(Me.picChart_4)
        Me.GroupBox2.Controls.Add(Me.picChart_3)
        Me.GroupBox2.Controls.Add(Me.picChart_2)
        Me.GroupBox2.Controls.Add(Me.picChart_1)
        Me.GroupBox2.Controls.Add(Me.chkMode_SerialParallel)
        Me.GroupBox2.Controls.Add(Me.chkMode_Parallel)
        Me.GroupBox2.Controls.Add(Me.chkMode_Single)
        Me.GroupBox2.Controls.Add(Me.chkMode_Serial)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.lblDetail_ErrorValue)
        Me.GroupBox2.Controls.Add(Me.lblDetail_Value)
        Me.GroupBox2.Controls.Add(Me.lblValueCaption)
        Me.GroupBox2.Controls.Add(Me.lstResult)
        Me.GroupBox2.Controls.Add(Me.btGo)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.tbDesiredValue)
        Me.GroupBox2.Controls.Add(Me.PictureBox2)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.GroupBox2.Location = New System.Drawing.Point(227, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(586, 367)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Resistance Calculate"
        '
        'lblState
        '
        Me.lblState.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblState.Location = New System.Drawing.Point(371, 88)
        Me.lblState.Name = "lblState"
        Me.lblState.Size = New System.Drawing.Size(206, 12)
        Me.lblState.TabIndex = 31
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(370, 107)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(207, 11)
        Me.ProgressBar1.TabIndex = 30
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.GhostWhite
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.Location = New System.Drawing.Point(378, 319)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 26)
        Me.Label3.TabIndex = 29
        Me.Label3.Text = "Error Rate:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDetail_ErrorRate
        '
        Me.lblDetail_ErrorRate.BackColor = System.Drawing.Color.GhostWhite
        Me.lblDetail_ErrorRate.Font = New System.Drawing.Font("Times New Roman", 15.0!)
        Me.lblDetail_ErrorRate.ForeColor = System.Drawing.Color.Brown
        Me.lblDetail_ErrorRate.Location = New System.Drawing.Point(454, 320)
        Me.lblDetail_ErrorRate.Name = "lblDetail_ErrorRate"
        Me.lblDetail_ErrorRate.Size = New System.Drawing.Size(116, 24)
        Me.lblDetail_ErrorRate.TabIndex = 28
        Me.lblDetail_ErrorRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_R3_SandP
        '
        Me.lbl_R3_SandP.BackColor = System.Drawing.Color.White
        Me.lbl_R3_SandP.ForeColor = System.Drawing.Color.Navy
        Me.lbl_R3_SandP.Location = New System.Drawing.Point(475, 163)
        Me.lbl_R3_SandP.Name = "lbl_R3_SandP"
        Me.lbl_R3_SandP.Size = New System.Drawing.Size(82, 15)
        Me.lbl_R3_SandP.TabIndex = 27
        Me.lbl_R3_SandP.Text = "R3"
        Me.lbl_R3_SandP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_R3_SandP.Visible = False
        '
        'lbl_R2_SandP
        '
        Me.lbl_R2_SandP.BackColor = System.Drawing.Color.White
        Me.lbl_R2_SandP.ForeColor = System.Drawing.Color.Navy
        Me.lbl_R2_SandP.Location = New System.Drawing.Point(384, 238)
        Me.lbl_R2_SandP.Name = "lbl_R2_SandP"
        Me.lbl_R2_SandP.Size = New System.Drawing.Size(99, 15)
        Me.lbl_R2_SandP.TabIndex = 26
        Me.lbl_R2_SandP.Text = "R2"
        Me.lbl_R2_SandP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_R2_SandP.Visible = False
        '
        'lbl_R1_SandP
        '
        Me.lbl_R1_SandP.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl_R1_SandP.ForeColor = System.Drawing.Color.Navy
        Me.lbl_R1_SandP.Location = New System.Drawing.Point(384, 134)
        Me.lbl_R1_SandP.Name = "lbl_R1_SandP"
        Me.lbl_R1_SandP.Size = New System.Drawing.Size(99, 15)
        Me.lbl_R1_SandP.TabIndex = 21
        Me.lbl_R1_SandP.Text = "R1"
        Me.lbl_R1_SandP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_R1_SandP.Visible = False
        '
        'lbl_R2_Parallel
        '
        Me.lbl_R2_Parallel.BackColor = System.Drawing.Color.White
        Me.lbl_R2_Parallel.ForeColor = System.Drawing.Color.Navy
        Me.lbl_R2_Parallel.Location = New System.Drawing.Point(425, 238)
        Me.lbl_R2_Parallel.Name = "lbl_R2_Parallel"
        Me.lbl_R2_Parallel.Size = New System.Drawing.Size(99, 15)
        Me.lbl_R2_Parallel.TabIndex = 25
        Me.lbl_R2_Parallel.Text = "R2"
        Me.lbl_R2_Parallel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_R2_Parallel.Visible = False
        '
        'lbl_R1_Parallel
        '
        Me.lbl_R1_Parallel.BackColor = System.Drawing.Color.White
        Me.lbl_R1_Parallel.ForeColor = System.Drawing.Color.Navy
        Me.lbl_R1_Parallel.Location = New System.Drawing.Point(425, 130)
        Me.lbl_R1_Parallel.Name = "lbl_R1_Parallel"
        Me.lbl_R1_Parallel.Size = New System.Drawing.Size(99, 15)
        Me.lbl_R1_Parallel.TabIndex = 24
        Me.lbl_R1_Parallel.Text = "R1"
        Me.lbl_R1_Parallel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_R1_Parallel.Visible = False
        '
        'lbl_R2_Serial
        '
        Me.lbl_R2_Serial.BackColor = System.Drawing.Color.White
        Me.lbl_R2_Serial.ForeColor = System.Drawing.Color.Navy
        Me.lbl_R2_Serial.Location = New System.Drawing.Point(475, 160)
        Me.lbl_R2_Serial.Name = "lbl_R2_Serial"
        Me.lbl_R2_Serial.Size = New System.Drawing.Size(82, 15)
        Me.lbl_R2_Serial.TabIndex = 23
        Me.lbl_R2_Serial.Text = "R2"
        Me.lbl_R2_Serial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_R2_Serial.Visible = False
        '
        'lbl_R1_Serial
        '
        Me.lbl_R1_Serial.BackColor = System.Drawing.Color.White
        Me.lbl_R1_Serial.ForeColor = System.Drawing.Color.Navy
        Me.lbl_R1_Serial.Location = New System.Drawing.Point(382, 160)
        Me.lbl_R1_Serial.Name = "lbl_R1_Serial"
        Me.lbl_R1_Serial.Size = New System.Drawing.Size(99, 15)
        Me.lbl_R1_Serial.TabIndex = 22
        Me.lbl_R1_Serial.Text = "R1"
        Me.lbl_R1_Serial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_R1_Serial.Visible = False
        '
        'lbl_R1_single
        '
        Me.lbl_R1_single.BackColor = System.Drawing.Color.White
        Me.lbl_R1_single.ForeColor = System.Drawing.Color.Navy
        Me.lbl_R1_single.Location = New System.Drawing.Point(423, 162)
        Me.lbl_R1_single.Name = "lbl_R1_single"
        Me.lbl_R1_single.Size = New System.Drawing.Size(99, 15)
        Me.lbl_R1_single.TabIndex = 20
        Me.lbl_R1_single.Text = "R1"
        Me.lbl_R1_single.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_R1_single.Visible = False
        '
        'picChart_4
        '
        Me.picChart_4.AccessibleName = ""
        Me.picChart_4.BackgroundImage = My.Resources.Image._serialandparallel
        Me.picChart_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picChart_4.Location = New System.Drawing.Point(370, 126)
        Me.picChart_4.Name = "picChart_4"
        Me.picChart_4.Size = New System.Drawing.Size(207, 131)
        Me.picChart_4.TabIndex = 19
        Me.picChart_4.TabStop = False
        Me.picChart_4.Visible = False
        '
        'picChart_3
        '
        Me.picChart_3.AccessibleName = ""
        Me.picChart_3.BackColor = System.Drawing.Color.White
        Me.picChart_3.BackgroundImage = My.Resources.Image._parallel
        Me.picChart_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picChart_3.Location = New System.Drawing.Point(370, 126)
        Me.picChart_3.Name = "picChart_3"
        Me.picChart_3.Size = New System.Drawing.Size(207, 131)
        Me.picChart_3.TabIndex = 18
        Me.picChart_3.TabStop = False
        Me.picChart_3.Visible = False
        '
        'picChart_2
        '
        Me.picChart_2.AccessibleName = ""
        Me.picChart_2.BackColor = System.Drawing.Color.White
        Me.picChart_2.BackgroundImage = My.Resources.Image._Series
        Me.picChart_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picChart_2.Location = New System.Drawing.Point(370, 126)
        Me.picChart_2.Name = "picChart_2"
        Me.picChart_2.Size = New System.Drawing.Size(207, 131)
        Me.picChart_2.TabIndex = 17
        Me.picChart_2.TabStop = False
        Me.picChart_2.Visible = False
        '
        'picChart_1
        '
        Me.picChart_1.BackColor = System.Drawing.Color.White
        Me.picChart_1.BackgroundImage = My.Resources.Image._single
        Me.picChart_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picChart_1.Location = New System.Drawing.Point(370, 126)
        Me.picChart_1.Name = "picChart_1"
        Me.picChart_1.Size = New System.Drawing.Size(207, 131)
        Me.picChart_1.TabIndex = 16
        Me.picChart_1.TabStop = False
        Me.picChart_1.Visible = False
        '
        'chkMode_SerialParallel
        '
        Me.chkMode_SerialParallel.AutoSize = True
        Me.chkMode_SerialParallel.Checked = My.MySettings.Default.CHK_SERIALANDPARALLEL
        Me.chkMode_SerialParallel.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CHK_SERIALANDPARALLEL", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkMode_SerialParallel.Location = New System.Drawing.Point(204, 24)
        Me.chkMode_SerialParallel.Name = "chkMode_SerialParallel"
        Me.chkMode_SerialParallel.Size = New System.Drawing.Size(113, 19)
        Me.chkMode_SerialParallel.TabIndex = 5
        Me.chkMode_SerialParallel.Text = "Serial And Parallel"
        Me.chkMode_SerialParallel.UseVisualStyleBackColor = True
        '
        'chkMode_Parallel
        '
        Me.chkMode_Parallel.AutoSize = True
        Me.chkMode_Parallel.Checked = My.MySettings.Default.CHK_PARALLEL
        Me.chkMode_Parallel.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMode_Parallel.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CHK_PARALLEL", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkMode_Parallel.Location = New System.Drawing.Point(137, 24)
        Me.chkMode_Parallel.Name = "chkMode_Parallel"
        Me.chkMode_Parallel.Size = New System.Drawing.Size(61, 19)
        Me.chkMode_Parallel.TabIndex = 4
        Me.chkMode_Parallel.Text = "Parallel"
        Me.chkMode_Parallel.UseVisualStyleBackColor = True
        '
        'chkMode_Single
        '
        Me.chkMode_Single.AutoSize = True
        Me.chkMode_Single.Checked = My.MySettings.Default.CHK_SINGLE
        Me.chkMode_Single.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMode_Single.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CHK_SINGLE", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkMode_Single.Location = New System.Drawing.Point(21, 24)
        Me.chkMode_Single.Name = "chkMode_Single"
        Me.chkMode_Single.Size = New System.Drawing.Size(54, 19)
        Me.chkMode_Single.TabIndex = 2
        Me.chkMode_Single.Text = "Single"
        Me.chkMode_Single.UseVisualStyleBackColor = True
        '
        'chkMode_Serial
        '
        Me.chkMode_Serial.AutoSize = True
        Me.chkMode_Serial.Checked = My.MySettings.Default.CHK_SERIAL
        Me.chkMode_Serial.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMode_Serial.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CHK_SERIAL", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkMode_Serial.Location = New System.Drawing.Point(79, 24)
        Me.chkMode_Serial.Name = "chkMode_Serial"
        Me.chkMode_Serial.Size = New System.Drawing.Size(52, 19)
        Me.chkMode_Serial.TabIndex = 3
        Me.chkMode_Serial.Text = "Serial"
        Me.chkMode_Serial.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.GhostWhite
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.Location = New System.Drawing.Point(371, 293)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 26)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Error Value:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDetail_ErrorValue
        '
        Me.lblDetail_ErrorValue.BackColor = System.Drawing.Color.GhostWhite
        Me.lblDetail_ErrorValue.Font = New System.Drawing.Font("Times New Roman", 15.0!)
        Me.lblDetail_ErrorValue.ForeColor = System.Drawing.Color.BlueViolet
        Me.lblDetail_ErrorValue.Location = New System.Drawing.Point(454, 294)
        Me.lblDetail_ErrorValue.Name = "lblDetail_ErrorValue"
        Me.lblDetail_ErrorValue.Size = New System.Drawing.Size(116, 24)
        Me.lblDetail_ErrorValue.TabIndex = 6
        Me.lblDetail_ErrorValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDetail_Value
        '
        Me.lblDetail_Value.BackColor = System.Drawing.Color.GhostWhite
        Me.lblDetail_Value.Font = New System.Drawing.Font("Times New Roman", 15.0!)
        Me.lblDetail_Value.ForeColor = System.Drawing.Color.MediumBlue
        Me.lblDetail_Value.Location = New System.Drawing.Point(454, 269)
        Me.lblDetail_Value.Name = "lblDetail_Value"
        Me.lblDetail_Value.Size = New System.Drawing.Size(116, 24)
        Me.lblDetail_Value.TabIndex = 6
        Me.lblDetail_Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblValueCaption
        '
        Me.lblValueCaption.BackColor = System.Drawing.Color.GhostWhite
        Me.lblValueCaption.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.lblValueCaption.ForeColor = System.Drawing.Color.DimGray
        Me.lblValueCaption.Location = New System.Drawing.Point(407, 269)
        Me.lblValueCaption.Name = "lblValueCaption"
        Me.lblValueCaption.Size = New System.Drawing.Size(48, 24)
        Me.lblValueCaption.TabIndex = 6
        Me.lblValueCaption.Text = "Value:"
        Me.lblValueCaption.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lstResult
        '
        Me.lstResult.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader3, Me.ColumnHeader2, Me.ColumnHeader4})
        Me.lstResult.FullRowSelect = True
        Me.lstResult.HideSelection = False
        Me.lstResult.Location = New System.Drawing.Point(8, 49)
        Me.lstResult.Name = "lstResult"
        Me.lstResult.Size = New System.Drawing.Size(356, 307)
        Me.lstResult.TabIndex = 6
        Me.lstResult.UseCompatibleStateImageBehavior = False
        Me.lstResult.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Error Rate"
        Me.ColumnHeader1.Width = 65
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Error Value"
        Me.ColumnHeader3.Width = 70
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Value"
        Me.ColumnHeader2.Width = 70
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Resistance"
        Me.ColumnHeader4.Width = 130
        '
        'btGo
        '
        Me.btGo.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btGo.ForeColor = System.Drawing.Color.Green
        Me.btGo.Location = New System.Drawing.Point(519, 40)
        Me.btGo.Name = "btGo"
        Me.btGo.Size = New System.Drawing.Size(58, 39)
        Me.btGo.TabIndex = 1
        Me.btGo.Text = "Go"
        Me.btGo.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Label1.Location = New System.Drawing.Point(367, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Desired Resistance"
        '
        'tbDesiredValue
        '
        Me.tbDesiredValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "TXT_DESIREDRESISTANCE", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tbDesiredValue.Font = New System.Drawing.Font("Times New Roman", 20.0!)
        Me.tbDesiredValue.Location = New System.Drawing.Point(371, 40)
        Me.tbDesiredValue.Name = "tbDesiredValue"
        Me.tbDesiredValue.Size = New System.Drawing.Size(147, 38)
        Me.tbDesiredValue.TabIndex = 0
        Me.tbDesiredValue.Text = My.MySettings.Default.TXT_DESIREDRESISTANCE
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.Location = New System.Drawing.Point(371, 127)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(206, 130)
        Me.PictureBox2.TabIndex = 32
        Me.PictureBox2.TabStop = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.GhostWhite
        Me.Label4.Location = New System.Drawing.Point(370, 262)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(207, 94)
        Me.Label4.TabIndex = 33
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Image.RALNOVEX_Logo_266x60___BK
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Location = New System.Drawing.Point(12, -4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(209, 74)
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(825, 388)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Resistance Calculator"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.picChart_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChart_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChart_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChart_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picLogo As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tbLibDetail As System.Windows.Forms.TextBox
    Friend WithEvents comboLibrary As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lstResult As System.Windows.Forms.ListView
    Friend WithEvents btGo As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbDesiredValue As System.Windows.Forms.TextBox
    Friend WithEvents lblValueCaption As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents chkMode_SerialParallel As System.Windows.Forms.CheckBox
    Friend WithEvents chkMode_Parallel As System.Windows.Forms.CheckBox
    Friend WithEvents chkMode_Single As System.Windows.Forms.CheckBox
    Friend WithEvents chkMode_Serial As System.Windows.Forms.CheckBox
    Friend WithEvents picChart_4 As System.Windows.Forms.PictureBox
    Friend WithEvents picChart_3 As System.Windows.Forms.PictureBox
    Friend WithEvents picChart_2 As System.Windows.Forms.PictureBox
    Friend WithEvents picChart_1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_R3_SandP As System.Windows.Forms.Label
    Friend WithEvents lbl_R2_SandP As System.Windows.Forms.Label
    Friend WithEvents lbl_R1_SandP As System.Windows.Forms.Label
    Friend WithEvents lbl_R2_Parallel As System.Windows.Forms.Label
    Friend WithEvents lbl_R1_Parallel As System.Windows.Forms.Label
    Friend WithEvents lbl_R2_Serial As System.Windows.Forms.Label
    Friend WithEvents lbl_R1_Serial As System.Windows.Forms.Label
    Friend WithEvents lbl_R1_single As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblDetail_ErrorValue As System.Windows.Forms.Label
    Friend WithEvents lblDetail_Value As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblDetail_ErrorRate As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents lblState As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label

End Class
