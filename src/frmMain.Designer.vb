<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtApiKey = New System.Windows.Forms.TextBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnTestConn = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtJMBG = New System.Windows.Forms.TextBox()
        Me.btnRILByJMBG = New System.Windows.Forms.Button()
        Me.btnTestByBZK = New System.Windows.Forms.Button()
        Me.txtLBO = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtBZK = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.btnTestByLBO = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.UcOneResponce1 = New mivaTo.ucOneResponce()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.UcOneResponceRIL1 = New mivaTo.ucOneResponceRIL()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FajlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IzlazToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OStomisuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PomoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.peltenexHelpProvider = New System.Windows.Forms.HelpProvider()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 56)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1649, 2)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.peltenexHelpProvider.SetHelpKeyword(Me.Label1, "parametri.htm")
        Me.peltenexHelpProvider.SetHelpNavigator(Me.Label1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label1.Location = New System.Drawing.Point(8, 7)
        Me.Label1.Name = "Label1"
        Me.peltenexHelpProvider.SetShowHelp(Me.Label1, True)
        Me.Label1.Size = New System.Drawing.Size(72, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "RFZO ApiKey"
        '
        'txtApiKey
        '
        Me.txtApiKey.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.peltenexHelpProvider.SetHelpKeyword(Me.txtApiKey, "parametri.htm")
        Me.peltenexHelpProvider.SetHelpNavigator(Me.txtApiKey, System.Windows.Forms.HelpNavigator.Topic)
        Me.peltenexHelpProvider.SetHelpString(Me.txtApiKey, "")
        Me.txtApiKey.Location = New System.Drawing.Point(8, 24)
        Me.txtApiKey.Name = "txtApiKey"
        Me.peltenexHelpProvider.SetShowHelp(Me.txtApiKey, True)
        Me.txtApiKey.Size = New System.Drawing.Size(264, 22)
        Me.txtApiKey.TabIndex = 1
        '
        'btnCancel
        '
        Me.peltenexHelpProvider.SetHelpKeyword(Me.btnCancel, "parametri.htm")
        Me.peltenexHelpProvider.SetHelpNavigator(Me.btnCancel, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnCancel.Location = New System.Drawing.Point(536, 24)
        Me.btnCancel.Name = "btnCancel"
        Me.peltenexHelpProvider.SetShowHelp(Me.btnCancel, True)
        Me.btnCancel.Size = New System.Drawing.Size(80, 23)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Odustani"
        Me.btnCancel.UseVisualStyleBackColor = True
        Me.btnCancel.Visible = False
        '
        'btnSave
        '
        Me.peltenexHelpProvider.SetHelpKeyword(Me.btnSave, "parametri.htm")
        Me.peltenexHelpProvider.SetHelpNavigator(Me.btnSave, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnSave.Location = New System.Drawing.Point(448, 24)
        Me.btnSave.Name = "btnSave"
        Me.peltenexHelpProvider.SetShowHelp(Me.btnSave, True)
        Me.btnSave.Size = New System.Drawing.Size(80, 23)
        Me.btnSave.TabIndex = 4
        Me.btnSave.Text = "Sačuvaj"
        Me.btnSave.UseVisualStyleBackColor = True
        Me.btnSave.Visible = False
        '
        'btnTestConn
        '
        Me.peltenexHelpProvider.SetHelpKeyword(Me.btnTestConn, "parametri.htm")
        Me.peltenexHelpProvider.SetHelpNavigator(Me.btnTestConn, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnTestConn.Location = New System.Drawing.Point(280, 24)
        Me.btnTestConn.Name = "btnTestConn"
        Me.peltenexHelpProvider.SetShowHelp(Me.btnTestConn, True)
        Me.btnTestConn.Size = New System.Drawing.Size(160, 23)
        Me.btnTestConn.TabIndex = 7
        Me.btnTestConn.Text = "Proveri konekciju sa RFZO"
        Me.btnTestConn.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.peltenexHelpProvider.SetHelpKeyword(Me.Label4, "inputdata.htm")
        Me.peltenexHelpProvider.SetHelpNavigator(Me.Label4, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label4.Location = New System.Drawing.Point(504, 64)
        Me.Label4.Name = "Label4"
        Me.peltenexHelpProvider.SetShowHelp(Me.Label4, True)
        Me.Label4.Size = New System.Drawing.Size(96, 16)
        Me.Label4.TabIndex = 72
        Me.Label4.Text = "JMBG"
        '
        'txtJMBG
        '
        Me.txtJMBG.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJMBG.ForeColor = System.Drawing.SystemColors.WindowText
        Me.peltenexHelpProvider.SetHelpKeyword(Me.txtJMBG, "inputdata.htm")
        Me.peltenexHelpProvider.SetHelpNavigator(Me.txtJMBG, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtJMBG.Location = New System.Drawing.Point(504, 80)
        Me.txtJMBG.MaxLength = 15
        Me.txtJMBG.Name = "txtJMBG"
        Me.peltenexHelpProvider.SetShowHelp(Me.txtJMBG, True)
        Me.txtJMBG.Size = New System.Drawing.Size(96, 22)
        Me.txtJMBG.TabIndex = 71
        '
        'btnRILByJMBG
        '
        Me.btnRILByJMBG.Enabled = False
        Me.peltenexHelpProvider.SetHelpKeyword(Me.btnRILByJMBG, "inputdata.htm")
        Me.peltenexHelpProvider.SetHelpNavigator(Me.btnRILByJMBG, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnRILByJMBG.Location = New System.Drawing.Point(616, 80)
        Me.btnRILByJMBG.Name = "btnRILByJMBG"
        Me.peltenexHelpProvider.SetShowHelp(Me.btnRILByJMBG, True)
        Me.btnRILByJMBG.Size = New System.Drawing.Size(248, 23)
        Me.btnRILByJMBG.TabIndex = 70
        Me.btnRILByJMBG.Text = "Proveri RIL (LBO i JMBG su obavezni)"
        Me.btnRILByJMBG.UseVisualStyleBackColor = True
        '
        'btnTestByBZK
        '
        Me.btnTestByBZK.AutoSize = True
        Me.btnTestByBZK.Enabled = False
        Me.peltenexHelpProvider.SetHelpKeyword(Me.btnTestByBZK, "inputdata.htm")
        Me.peltenexHelpProvider.SetHelpNavigator(Me.btnTestByBZK, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnTestByBZK.Location = New System.Drawing.Point(688, 16)
        Me.btnTestByBZK.Name = "btnTestByBZK"
        Me.peltenexHelpProvider.SetShowHelp(Me.btnTestByBZK, True)
        Me.btnTestByBZK.Size = New System.Drawing.Size(168, 24)
        Me.btnTestByBZK.TabIndex = 69
        Me.btnTestByBZK.Text = "Proveri preko BZK (osiguranje)"
        Me.btnTestByBZK.UseVisualStyleBackColor = True
        Me.btnTestByBZK.Visible = False
        '
        'txtLBO
        '
        Me.txtLBO.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLBO.ForeColor = System.Drawing.SystemColors.WindowText
        Me.peltenexHelpProvider.SetHelpKeyword(Me.txtLBO, "inputdata.htm")
        Me.peltenexHelpProvider.SetHelpNavigator(Me.txtLBO, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtLBO.Location = New System.Drawing.Point(8, 80)
        Me.txtLBO.MaxLength = 11
        Me.txtLBO.Name = "txtLBO"
        Me.peltenexHelpProvider.SetShowHelp(Me.txtLBO, True)
        Me.txtLBO.Size = New System.Drawing.Size(104, 22)
        Me.txtLBO.TabIndex = 66
        '
        'Label17
        '
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.peltenexHelpProvider.SetHelpKeyword(Me.Label17, "inputdata.htm")
        Me.peltenexHelpProvider.SetHelpNavigator(Me.Label17, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label17.Location = New System.Drawing.Point(8, 64)
        Me.Label17.Name = "Label17"
        Me.peltenexHelpProvider.SetShowHelp(Me.Label17, True)
        Me.Label17.Size = New System.Drawing.Size(104, 16)
        Me.Label17.TabIndex = 65
        Me.Label17.Text = "LBO"
        '
        'txtBZK
        '
        Me.txtBZK.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBZK.ForeColor = System.Drawing.SystemColors.WindowText
        Me.peltenexHelpProvider.SetHelpKeyword(Me.txtBZK, "inputdata.htm")
        Me.peltenexHelpProvider.SetHelpNavigator(Me.txtBZK, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtBZK.Location = New System.Drawing.Point(120, 80)
        Me.txtBZK.MaxLength = 15
        Me.txtBZK.Name = "txtBZK"
        Me.peltenexHelpProvider.SetShowHelp(Me.txtBZK, True)
        Me.txtBZK.Size = New System.Drawing.Size(104, 22)
        Me.txtBZK.TabIndex = 68
        '
        'Label30
        '
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.peltenexHelpProvider.SetHelpKeyword(Me.Label30, "inputdata.htm")
        Me.peltenexHelpProvider.SetHelpNavigator(Me.Label30, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label30.Location = New System.Drawing.Point(120, 64)
        Me.Label30.Name = "Label30"
        Me.peltenexHelpProvider.SetShowHelp(Me.Label30, True)
        Me.Label30.Size = New System.Drawing.Size(104, 16)
        Me.Label30.TabIndex = 67
        Me.Label30.Text = "BZK"
        '
        'btnTestByLBO
        '
        Me.btnTestByLBO.Enabled = False
        Me.peltenexHelpProvider.SetHelpKeyword(Me.btnTestByLBO, "inputdata.htm")
        Me.peltenexHelpProvider.SetHelpNavigator(Me.btnTestByLBO, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnTestByLBO.Location = New System.Drawing.Point(232, 80)
        Me.btnTestByLBO.Name = "btnTestByLBO"
        Me.peltenexHelpProvider.SetShowHelp(Me.btnTestByLBO, True)
        Me.btnTestByLBO.Size = New System.Drawing.Size(264, 23)
        Me.btnTestByLBO.TabIndex = 64
        Me.btnTestByLBO.Text = "Proveri osiguranje (LBO i BZK su obavezni)"
        Me.btnTestByLBO.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(8, 128)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(865, 492)
        Me.TabControl1.TabIndex = 73
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.UcOneResponce1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(857, 465)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Osiguranje"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'UcOneResponce1
        '
        Me.UcOneResponce1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcOneResponce1.Font = New System.Drawing.Font("Arial Unicode MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.peltenexHelpProvider.SetHelpKeyword(Me.UcOneResponce1, "osiguranik.htm")
        Me.peltenexHelpProvider.SetHelpNavigator(Me.UcOneResponce1, System.Windows.Forms.HelpNavigator.Topic)
        Me.UcOneResponce1.Location = New System.Drawing.Point(3, 3)
        Me.UcOneResponce1.Name = "UcOneResponce1"
        Me.peltenexHelpProvider.SetShowHelp(Me.UcOneResponce1, True)
        Me.UcOneResponce1.Size = New System.Drawing.Size(851, 459)
        Me.UcOneResponce1.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.UcOneResponceRIL1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 23)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(857, 465)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "RIL"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'UcOneResponceRIL1
        '
        Me.UcOneResponceRIL1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcOneResponceRIL1.Font = New System.Drawing.Font("Arial Unicode MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.peltenexHelpProvider.SetHelpKeyword(Me.UcOneResponceRIL1, "ril.htm")
        Me.peltenexHelpProvider.SetHelpNavigator(Me.UcOneResponceRIL1, System.Windows.Forms.HelpNavigator.Topic)
        Me.UcOneResponceRIL1.Location = New System.Drawing.Point(0, 0)
        Me.UcOneResponceRIL1.Name = "UcOneResponceRIL1"
        Me.peltenexHelpProvider.SetShowHelp(Me.UcOneResponceRIL1, True)
        Me.UcOneResponceRIL1.Size = New System.Drawing.Size(857, 465)
        Me.UcOneResponceRIL1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Controls.Add(Me.TabControl1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtJMBG)
        Me.Panel1.Controls.Add(Me.txtApiKey)
        Me.Panel1.Controls.Add(Me.btnRILByJMBG)
        Me.Panel1.Controls.Add(Me.btnTestByBZK)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.txtLBO)
        Me.Panel1.Controls.Add(Me.btnSave)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.btnTestConn)
        Me.Panel1.Controls.Add(Me.txtBZK)
        Me.Panel1.Controls.Add(Me.btnTestByLBO)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(881, 624)
        Me.Panel1.TabIndex = 74
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.peltenexHelpProvider.SetHelpKeyword(Me.Label3, "parametri.htm")
        Me.peltenexHelpProvider.SetHelpNavigator(Me.Label3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label3.Location = New System.Drawing.Point(4, 111)
        Me.Label3.Name = "Label3"
        Me.peltenexHelpProvider.SetShowHelp(Me.Label3, True)
        Me.Label3.Size = New System.Drawing.Size(268, 14)
        Me.Label3.TabIndex = 75
        Me.Label3.Text = "Napomena: Double click paste-uje Clipboard u text box"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1649, 2)
        Me.GroupBox2.TabIndex = 74
        Me.GroupBox2.TabStop = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FajlToolStripMenuItem, Me.OStomisuToolStripMenuItem, Me.PomoToolStripMenuItem})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(881, 24)
        Me.MenuStrip1.TabIndex = 75
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FajlToolStripMenuItem
        '
        Me.FajlToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IzlazToolStripMenuItem})
        Me.FajlToolStripMenuItem.Name = "FajlToolStripMenuItem"
        Me.FajlToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FajlToolStripMenuItem.Text = "Fajl"
        '
        'IzlazToolStripMenuItem
        '
        Me.IzlazToolStripMenuItem.Name = "IzlazToolStripMenuItem"
        Me.IzlazToolStripMenuItem.Size = New System.Drawing.Size(96, 22)
        Me.IzlazToolStripMenuItem.Text = "Izlaz"
        '
        'OStomisuToolStripMenuItem
        '
        Me.OStomisuToolStripMenuItem.Name = "OStomisuToolStripMenuItem"
        Me.OStomisuToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.OStomisuToolStripMenuItem.Text = "O peltenex-u"
        '
        'PomoToolStripMenuItem
        '
        Me.PomoToolStripMenuItem.Name = "PomoToolStripMenuItem"
        Me.PomoToolStripMenuItem.Size = New System.Drawing.Size(51, 20)
        Me.PomoToolStripMenuItem.Text = "Pomoć"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(881, 648)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton = True
        Me.peltenexHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TableOfContents)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.peltenexHelpProvider.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "peltenex RFZO Web service"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtApiKey As System.Windows.Forms.TextBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnTestConn As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtJMBG As System.Windows.Forms.TextBox
    Friend WithEvents btnRILByJMBG As System.Windows.Forms.Button
    Friend WithEvents btnTestByBZK As System.Windows.Forms.Button
    Friend WithEvents txtLBO As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtBZK As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents btnTestByLBO As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents UcOneResponce1 As mivaTo.ucOneResponce
    Friend WithEvents UcOneResponceRIL1 As mivaTo.ucOneResponceRIL
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FajlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IzlazToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OStomisuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PomoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents peltenexHelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
