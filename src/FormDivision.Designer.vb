<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDivision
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDivision))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RadioButtonChoir = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSwell = New System.Windows.Forms.RadioButton()
        Me.RadioButtonPositive = New System.Windows.Forms.RadioButton()
        Me.RadioButtonGreat = New System.Windows.Forms.RadioButton()
        Me.RadioButtonPedal = New System.Windows.Forms.RadioButton()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_SetDefaltValues = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_CloseThisWindow = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBoxCubed = New System.Windows.Forms.TextBox()
        Me.TextBoxSquared = New System.Windows.Forms.TextBox()
        Me.TextBoxCoeff = New System.Windows.Forms.TextBox()
        Me.TextBoxDrop = New System.Windows.Forms.TextBox()
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ButtonRandomise = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBoxFlowRate = New System.Windows.Forms.TextBox()
        Me.CheckBoxKeyAction = New System.Windows.Forms.CheckBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.CheckBoxBlowerNoise = New System.Windows.Forms.CheckBox()
        Me.CheckBoxStopAction = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.RadioButtonChoir)
        Me.Panel1.Controls.Add(Me.RadioButtonSwell)
        Me.Panel1.Controls.Add(Me.RadioButtonPositive)
        Me.Panel1.Controls.Add(Me.RadioButtonGreat)
        Me.Panel1.Controls.Add(Me.RadioButtonPedal)
        Me.Panel1.Location = New System.Drawing.Point(12, 33)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(399, 54)
        Me.Panel1.TabIndex = 0
        '
        'RadioButtonChoir
        '
        Me.RadioButtonChoir.AutoSize = True
        Me.RadioButtonChoir.BackColor = System.Drawing.Color.MediumOrchid
        Me.RadioButtonChoir.ForeColor = System.Drawing.Color.White
        Me.RadioButtonChoir.Location = New System.Drawing.Point(297, 18)
        Me.RadioButtonChoir.Name = "RadioButtonChoir"
        Me.RadioButtonChoir.Size = New System.Drawing.Size(49, 17)
        Me.RadioButtonChoir.TabIndex = 4
        Me.RadioButtonChoir.Text = "Choir"
        Me.RadioButtonChoir.UseVisualStyleBackColor = False
        '
        'RadioButtonSwell
        '
        Me.RadioButtonSwell.AutoSize = True
        Me.RadioButtonSwell.BackColor = System.Drawing.Color.LimeGreen
        Me.RadioButtonSwell.ForeColor = System.Drawing.Color.White
        Me.RadioButtonSwell.Location = New System.Drawing.Point(225, 18)
        Me.RadioButtonSwell.Name = "RadioButtonSwell"
        Me.RadioButtonSwell.Size = New System.Drawing.Size(50, 17)
        Me.RadioButtonSwell.TabIndex = 3
        Me.RadioButtonSwell.Text = "Swell"
        Me.RadioButtonSwell.UseVisualStyleBackColor = False
        '
        'RadioButtonPositive
        '
        Me.RadioButtonPositive.AutoSize = True
        Me.RadioButtonPositive.BackColor = System.Drawing.Color.Teal
        Me.RadioButtonPositive.ForeColor = System.Drawing.Color.White
        Me.RadioButtonPositive.Location = New System.Drawing.Point(147, 18)
        Me.RadioButtonPositive.Name = "RadioButtonPositive"
        Me.RadioButtonPositive.Size = New System.Drawing.Size(62, 17)
        Me.RadioButtonPositive.TabIndex = 2
        Me.RadioButtonPositive.Text = "Positive"
        Me.RadioButtonPositive.UseVisualStyleBackColor = False
        '
        'RadioButtonGreat
        '
        Me.RadioButtonGreat.AutoSize = True
        Me.RadioButtonGreat.BackColor = System.Drawing.Color.Black
        Me.RadioButtonGreat.Checked = True
        Me.RadioButtonGreat.ForeColor = System.Drawing.Color.White
        Me.RadioButtonGreat.Location = New System.Drawing.Point(80, 18)
        Me.RadioButtonGreat.Name = "RadioButtonGreat"
        Me.RadioButtonGreat.Size = New System.Drawing.Size(51, 17)
        Me.RadioButtonGreat.TabIndex = 1
        Me.RadioButtonGreat.TabStop = True
        Me.RadioButtonGreat.Text = "Great"
        Me.RadioButtonGreat.UseVisualStyleBackColor = False
        '
        'RadioButtonPedal
        '
        Me.RadioButtonPedal.AutoSize = True
        Me.RadioButtonPedal.BackColor = System.Drawing.Color.DarkRed
        Me.RadioButtonPedal.ForeColor = System.Drawing.Color.White
        Me.RadioButtonPedal.Location = New System.Drawing.Point(12, 18)
        Me.RadioButtonPedal.Name = "RadioButtonPedal"
        Me.RadioButtonPedal.Size = New System.Drawing.Size(52, 17)
        Me.RadioButtonPedal.TabIndex = 0
        Me.RadioButtonPedal.Text = "Pedal"
        Me.RadioButtonPedal.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FilesToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(427, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FilesToolStripMenuItem
        '
        Me.FilesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_SetDefaltValues, Me.ToolStripMenuItem1, Me.Menu_CloseThisWindow})
        Me.FilesToolStripMenuItem.Name = "FilesToolStripMenuItem"
        Me.FilesToolStripMenuItem.Size = New System.Drawing.Size(42, 20)
        Me.FilesToolStripMenuItem.Text = "Files"
        '
        'Menu_SetDefaltValues
        '
        Me.Menu_SetDefaltValues.Name = "Menu_SetDefaltValues"
        Me.Menu_SetDefaltValues.Size = New System.Drawing.Size(170, 22)
        Me.Menu_SetDefaltValues.Text = "Set Defalt Values"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(167, 6)
        '
        'Menu_CloseThisWindow
        '
        Me.Menu_CloseThisWindow.Name = "Menu_CloseThisWindow"
        Me.Menu_CloseThisWindow.Size = New System.Drawing.Size(170, 22)
        Me.Menu_CloseThisWindow.Text = "Close this window"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(26, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(264, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "WindModel_TotalResrvrAndWndchstVolMetresCubed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.Label1, "In general, a larger reservoir can absorb pressure changes  when wind demand chan" & _
        "ges. About 1 m3 is a good starting point for a medium-sized division.")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(26, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(246, 15)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "WindModel_AreaOfReservoirTableMetresSquared"
        Me.ToolTip2.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip"))
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(25, 102)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(240, 15)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "WindModel_ResrvrBellowsPositiveDampingCoeff" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(25, 126)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(254, 15)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "WindModel_WindchestPressureDropPctAtMaxLoad" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.Label4, resources.GetString("Label4.ToolTip"))
        '
        'TextBoxCubed
        '
        Me.TextBoxCubed.Location = New System.Drawing.Point(311, 48)
        Me.TextBoxCubed.Name = "TextBoxCubed"
        Me.TextBoxCubed.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxCubed.TabIndex = 6
        '
        'TextBoxSquared
        '
        Me.TextBoxSquared.Location = New System.Drawing.Point(311, 73)
        Me.TextBoxSquared.Name = "TextBoxSquared"
        Me.TextBoxSquared.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxSquared.TabIndex = 7
        '
        'TextBoxCoeff
        '
        Me.TextBoxCoeff.Location = New System.Drawing.Point(311, 97)
        Me.TextBoxCoeff.Name = "TextBoxCoeff"
        Me.TextBoxCoeff.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxCoeff.TabIndex = 8
        '
        'TextBoxDrop
        '
        Me.TextBoxDrop.Location = New System.Drawing.Point(311, 121)
        Me.TextBoxDrop.Name = "TextBoxDrop"
        Me.TextBoxDrop.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxDrop.TabIndex = 9
        '
        'ToolTip2
        '
        Me.ToolTip2.AutoPopDelay = 8000
        Me.ToolTip2.InitialDelay = 500
        Me.ToolTip2.ReshowDelay = 100
        Me.ToolTip2.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'ButtonRandomise
        '
        Me.ButtonRandomise.Location = New System.Drawing.Point(290, 155)
        Me.ButtonRandomise.Name = "ButtonRandomise"
        Me.ButtonRandomise.Size = New System.Drawing.Size(80, 20)
        Me.ButtonRandomise.TabIndex = 11
        Me.ButtonRandomise.Text = "Randomise"
        Me.ToolTip2.SetToolTip(Me.ButtonRandomise, "This button creates random values for the wind parameters of eah division and for " & _
        "the Max Flow Rate.")
        Me.ButtonRandomise.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(115, 21)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(114, 15)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Ranks Max Flow Rate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.Label7, resources.GetString("Label7.ToolTip"))
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.ButtonRandomise)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.TextBoxDrop)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.TextBoxCoeff)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.TextBoxSquared)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.TextBoxCubed)
        Me.Panel2.Location = New System.Drawing.Point(12, 103)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(399, 185)
        Me.Panel2.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(131, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 16)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "WIND MODEL"
        '
        'TextBoxFlowRate
        '
        Me.TextBoxFlowRate.Location = New System.Drawing.Point(237, 18)
        Me.TextBoxFlowRate.Name = "TextBoxFlowRate"
        Me.TextBoxFlowRate.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxFlowRate.TabIndex = 12
        '
        'CheckBoxKeyAction
        '
        Me.CheckBoxKeyAction.AutoSize = True
        Me.CheckBoxKeyAction.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.CheckBoxKeyAction.Location = New System.Drawing.Point(12, 41)
        Me.CheckBoxKeyAction.Name = "CheckBoxKeyAction"
        Me.CheckBoxKeyAction.Size = New System.Drawing.Size(107, 17)
        Me.CheckBoxKeyAction.TabIndex = 11
        Me.CheckBoxKeyAction.Text = "Key Action Noise"
        Me.CheckBoxKeyAction.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.CheckBoxBlowerNoise)
        Me.Panel3.Controls.Add(Me.CheckBoxStopAction)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.CheckBoxKeyAction)
        Me.Panel3.Location = New System.Drawing.Point(13, 351)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(398, 70)
        Me.Panel3.TabIndex = 12
        '
        'CheckBoxBlowerNoise
        '
        Me.CheckBoxBlowerNoise.AutoSize = True
        Me.CheckBoxBlowerNoise.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.CheckBoxBlowerNoise.Location = New System.Drawing.Point(267, 41)
        Me.CheckBoxBlowerNoise.Name = "CheckBoxBlowerNoise"
        Me.CheckBoxBlowerNoise.Size = New System.Drawing.Size(88, 17)
        Me.CheckBoxBlowerNoise.TabIndex = 14
        Me.CheckBoxBlowerNoise.Text = "Blower Noise"
        Me.CheckBoxBlowerNoise.UseVisualStyleBackColor = False
        '
        'CheckBoxStopAction
        '
        Me.CheckBoxStopAction.AutoSize = True
        Me.CheckBoxStopAction.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.CheckBoxStopAction.Location = New System.Drawing.Point(134, 41)
        Me.CheckBoxStopAction.Name = "CheckBoxStopAction"
        Me.CheckBoxStopAction.Size = New System.Drawing.Size(111, 17)
        Me.CheckBoxStopAction.TabIndex = 13
        Me.CheckBoxStopAction.Text = "Stop Action Noise"
        Me.CheckBoxStopAction.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(131, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 16)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "NOISES"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.TextBoxFlowRate)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Location = New System.Drawing.Point(13, 294)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(398, 51)
        Me.Panel4.TabIndex = 13
        '
        'FormDivision
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(427, 444)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormDivision"
        Me.Text = "Division Advanced options"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RadioButtonPedal As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonPositive As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonGreat As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonChoir As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSwell As System.Windows.Forms.RadioButton
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FilesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_CloseThisWindow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxCubed As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSquared As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCoeff As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDrop As System.Windows.Forms.TextBox
    Friend WithEvents Menu_SetDefaltValues As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxKeyAction As System.Windows.Forms.CheckBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxStopAction As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBlowerNoise As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBoxFlowRate As System.Windows.Forms.TextBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents ButtonRandomise As System.Windows.Forms.Button
End Class
