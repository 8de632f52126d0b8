<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class basic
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
        Me.btn1 = New System.Windows.Forms.Button()
        Me.txtinput = New System.Windows.Forms.TextBox()
        Me.lblhelp = New System.Windows.Forms.Label()
        Me.btn2 = New System.Windows.Forms.Button()
        Me.btn3 = New System.Windows.Forms.Button()
        Me.btn4 = New System.Windows.Forms.Button()
        Me.btn5 = New System.Windows.Forms.Button()
        Me.btn6 = New System.Windows.Forms.Button()
        Me.btn7 = New System.Windows.Forms.Button()
        Me.btn8 = New System.Windows.Forms.Button()
        Me.btn9 = New System.Windows.Forms.Button()
        Me.btnpoint = New System.Windows.Forms.Button()
        Me.btn0 = New System.Windows.Forms.Button()
        Me.btnclear = New System.Windows.Forms.Button()
        Me.btnequal = New System.Windows.Forms.Button()
        Me.btnadd = New System.Windows.Forms.Button()
        Me.btnsub = New System.Windows.Forms.Button()
        Me.btnmulti = New System.Windows.Forms.Button()
        Me.btndiv = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.VIEWToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScientificModeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgrammingModeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatisticsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnitConversionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MphToKmhToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GToKgToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MmToCmToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CmToInchesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KgToPoundsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DateCalculationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EXITToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveCalculationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeveloperToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VersionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModeHelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BasicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScientificToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgrammersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatisticsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EXITToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportErrorToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn1
        '
        Me.btn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btn1.Location = New System.Drawing.Point(23, 167)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(43, 39)
        Me.btn1.TabIndex = 0
        Me.btn1.Text = " 1"
        Me.btn1.UseVisualStyleBackColor = True
        '
        'txtinput
        '
        Me.txtinput.Font = New System.Drawing.Font("Microsoft Sans Serif", 28.0!)
        Me.txtinput.Location = New System.Drawing.Point(45, 69)
        Me.txtinput.Name = "txtinput"
        Me.txtinput.Size = New System.Drawing.Size(271, 50)
        Me.txtinput.TabIndex = 2
        Me.txtinput.Text = "0"
        Me.txtinput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblhelp
        '
        Me.lblhelp.AutoSize = True
        Me.lblhelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.lblhelp.ForeColor = System.Drawing.Color.Cornsilk
        Me.lblhelp.Location = New System.Drawing.Point(107, 9)
        Me.lblhelp.Name = "lblhelp"
        Me.lblhelp.Size = New System.Drawing.Size(42, 20)
        Me.lblhelp.TabIndex = 4
        Me.lblhelp.Text = "Help"
        '
        'btn2
        '
        Me.btn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btn2.Location = New System.Drawing.Point(100, 167)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(43, 39)
        Me.btn2.TabIndex = 6
        Me.btn2.Text = " 2"
        Me.btn2.UseVisualStyleBackColor = True
        '
        'btn3
        '
        Me.btn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btn3.Location = New System.Drawing.Point(175, 167)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(43, 39)
        Me.btn3.TabIndex = 7
        Me.btn3.Text = " 3"
        Me.btn3.UseVisualStyleBackColor = True
        '
        'btn4
        '
        Me.btn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btn4.Location = New System.Drawing.Point(23, 242)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(43, 39)
        Me.btn4.TabIndex = 8
        Me.btn4.Text = " 4"
        Me.btn4.UseVisualStyleBackColor = True
        '
        'btn5
        '
        Me.btn5.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btn5.Location = New System.Drawing.Point(100, 242)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(43, 39)
        Me.btn5.TabIndex = 9
        Me.btn5.Text = " 5"
        Me.btn5.UseVisualStyleBackColor = True
        '
        'btn6
        '
        Me.btn6.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btn6.Location = New System.Drawing.Point(175, 242)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(43, 39)
        Me.btn6.TabIndex = 10
        Me.btn6.Text = " 6"
        Me.btn6.UseVisualStyleBackColor = True
        '
        'btn7
        '
        Me.btn7.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btn7.Location = New System.Drawing.Point(23, 317)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(43, 39)
        Me.btn7.TabIndex = 11
        Me.btn7.Text = " 7"
        Me.btn7.UseVisualStyleBackColor = True
        '
        'btn8
        '
        Me.btn8.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btn8.Location = New System.Drawing.Point(100, 317)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(43, 39)
        Me.btn8.TabIndex = 12
        Me.btn8.Text = " 8"
        Me.btn8.UseVisualStyleBackColor = True
        '
        'btn9
        '
        Me.btn9.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btn9.Location = New System.Drawing.Point(175, 317)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(43, 39)
        Me.btn9.TabIndex = 13
        Me.btn9.Text = " 9"
        Me.btn9.UseVisualStyleBackColor = True
        '
        'btnpoint
        '
        Me.btnpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.btnpoint.Location = New System.Drawing.Point(23, 386)
        Me.btnpoint.Name = "btnpoint"
        Me.btnpoint.Size = New System.Drawing.Size(43, 39)
        Me.btnpoint.TabIndex = 14
        Me.btnpoint.Text = " ."
        Me.btnpoint.UseVisualStyleBackColor = True
        '
        'btn0
        '
        Me.btn0.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btn0.Location = New System.Drawing.Point(107, 386)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(43, 39)
        Me.btn0.TabIndex = 15
        Me.btn0.Text = " 0"
        Me.btn0.UseVisualStyleBackColor = True
        '
        'btnclear
        '
        Me.btnclear.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnclear.Location = New System.Drawing.Point(175, 386)
        Me.btnclear.Name = "btnclear"
        Me.btnclear.Size = New System.Drawing.Size(43, 39)
        Me.btnclear.TabIndex = 16
        Me.btnclear.Text = "CE"
        Me.btnclear.UseVisualStyleBackColor = True
        '
        'btnequal
        '
        Me.btnequal.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btnequal.Location = New System.Drawing.Point(107, 463)
        Me.btnequal.Name = "btnequal"
        Me.btnequal.Size = New System.Drawing.Size(152, 39)
        Me.btnequal.TabIndex = 17
        Me.btnequal.Text = " ="
        Me.btnequal.UseVisualStyleBackColor = True
        '
        'btnadd
        '
        Me.btnadd.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        Me.btnadd.Location = New System.Drawing.Point(283, 158)
        Me.btnadd.Name = "btnadd"
        Me.btnadd.Size = New System.Drawing.Size(70, 39)
        Me.btnadd.TabIndex = 18
        Me.btnadd.Text = " +"
        Me.btnadd.UseVisualStyleBackColor = True
        '
        'btnsub
        '
        Me.btnsub.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        Me.btnsub.Location = New System.Drawing.Point(283, 242)
        Me.btnsub.Name = "btnsub"
        Me.btnsub.Size = New System.Drawing.Size(70, 39)
        Me.btnsub.TabIndex = 19
        Me.btnsub.Text = " -"
        Me.btnsub.UseVisualStyleBackColor = True
        '
        'btnmulti
        '
        Me.btnmulti.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        Me.btnmulti.Location = New System.Drawing.Point(283, 317)
        Me.btnmulti.Name = "btnmulti"
        Me.btnmulti.Size = New System.Drawing.Size(70, 39)
        Me.btnmulti.TabIndex = 20
        Me.btnmulti.Text = " *"
        Me.btnmulti.UseVisualStyleBackColor = True
        '
        'btndiv
        '
        Me.btndiv.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        Me.btndiv.Location = New System.Drawing.Point(283, 386)
        Me.btndiv.Name = "btndiv"
        Me.btndiv.Size = New System.Drawing.Size(70, 39)
        Me.btndiv.TabIndex = 21
        Me.btndiv.Text = " /"
        Me.btndiv.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Label3.ForeColor = System.Drawing.Color.Cornsilk
        Me.Label3.Location = New System.Drawing.Point(58, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 20)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Edit"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Label5.ForeColor = System.Drawing.Color.Cornsilk
        Me.Label5.Location = New System.Drawing.Point(9, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 20)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "View"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'VIEWToolStripMenuItem
        '
        Me.VIEWToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ScientificModeToolStripMenuItem1, Me.ProgrammingModeToolStripMenuItem1, Me.StatisticsToolStripMenuItem, Me.UnitConversionsToolStripMenuItem, Me.DateCalculationToolStripMenuItem, Me.EXITToolStripMenuItem})
        Me.VIEWToolStripMenuItem.Name = "VIEWToolStripMenuItem"
        Me.VIEWToolStripMenuItem.Size = New System.Drawing.Size(53, 23)
        Me.VIEWToolStripMenuItem.Text = "View"
        '
        'ScientificModeToolStripMenuItem1
        '
        Me.ScientificModeToolStripMenuItem1.Name = "ScientificModeToolStripMenuItem1"
        Me.ScientificModeToolStripMenuItem1.Size = New System.Drawing.Size(205, 24)
        Me.ScientificModeToolStripMenuItem1.Text = "Scientific Mode"
        '
        'ProgrammingModeToolStripMenuItem1
        '
        Me.ProgrammingModeToolStripMenuItem1.Name = "ProgrammingModeToolStripMenuItem1"
        Me.ProgrammingModeToolStripMenuItem1.Size = New System.Drawing.Size(205, 24)
        Me.ProgrammingModeToolStripMenuItem1.Text = "Programming Mode"
        '
        'StatisticsToolStripMenuItem
        '
        Me.StatisticsToolStripMenuItem.Name = "StatisticsToolStripMenuItem"
        Me.StatisticsToolStripMenuItem.Size = New System.Drawing.Size(205, 24)
        Me.StatisticsToolStripMenuItem.Text = "Statistics"
        '
        'UnitConversionsToolStripMenuItem
        '
        Me.UnitConversionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MphToKmhToolStripMenuItem, Me.GToKgToolStripMenuItem, Me.MmToCmToolStripMenuItem, Me.CmToInchesToolStripMenuItem, Me.KgToPoundsToolStripMenuItem})
        Me.UnitConversionsToolStripMenuItem.Name = "UnitConversionsToolStripMenuItem"
        Me.UnitConversionsToolStripMenuItem.Size = New System.Drawing.Size(205, 24)
        Me.UnitConversionsToolStripMenuItem.Text = "Unit Conversions"
        '
        'MphToKmhToolStripMenuItem
        '
        Me.MphToKmhToolStripMenuItem.Name = "MphToKmhToolStripMenuItem"
        Me.MphToKmhToolStripMenuItem.Size = New System.Drawing.Size(161, 24)
        Me.MphToKmhToolStripMenuItem.Text = "mph to km/h"
        '
        'GToKgToolStripMenuItem
        '
        Me.GToKgToolStripMenuItem.Name = "GToKgToolStripMenuItem"
        Me.GToKgToolStripMenuItem.Size = New System.Drawing.Size(161, 24)
        Me.GToKgToolStripMenuItem.Text = "g to kg"
        '
        'MmToCmToolStripMenuItem
        '
        Me.MmToCmToolStripMenuItem.Name = "MmToCmToolStripMenuItem"
        Me.MmToCmToolStripMenuItem.Size = New System.Drawing.Size(161, 24)
        Me.MmToCmToolStripMenuItem.Text = "mm to cm"
        '
        'CmToInchesToolStripMenuItem
        '
        Me.CmToInchesToolStripMenuItem.Name = "CmToInchesToolStripMenuItem"
        Me.CmToInchesToolStripMenuItem.Size = New System.Drawing.Size(161, 24)
        Me.CmToInchesToolStripMenuItem.Text = "cm to inches"
        '
        'KgToPoundsToolStripMenuItem
        '
        Me.KgToPoundsToolStripMenuItem.Name = "KgToPoundsToolStripMenuItem"
        Me.KgToPoundsToolStripMenuItem.Size = New System.Drawing.Size(161, 24)
        Me.KgToPoundsToolStripMenuItem.Text = "kg to pounds"
        '
        'DateCalculationToolStripMenuItem
        '
        Me.DateCalculationToolStripMenuItem.Name = "DateCalculationToolStripMenuItem"
        Me.DateCalculationToolStripMenuItem.Size = New System.Drawing.Size(205, 24)
        Me.DateCalculationToolStripMenuItem.Text = "Date Calculation"
        '
        'EXITToolStripMenuItem
        '
        Me.EXITToolStripMenuItem.Name = "EXITToolStripMenuItem"
        Me.EXITToolStripMenuItem.Size = New System.Drawing.Size(205, 24)
        Me.EXITToolStripMenuItem.Text = "EXIT"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.SaveCalculationsToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(46, 23)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(196, 24)
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(196, 24)
        Me.PasteToolStripMenuItem.Text = "paste"
        '
        'SaveCalculationsToolStripMenuItem
        '
        Me.SaveCalculationsToolStripMenuItem.Name = "SaveCalculationsToolStripMenuItem"
        Me.SaveCalculationsToolStripMenuItem.Size = New System.Drawing.Size(196, 24)
        Me.SaveCalculationsToolStripMenuItem.Text = "Save Calculations "
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeveloperToolStripMenuItem, Me.VersionToolStripMenuItem})
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(59, 23)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'DeveloperToolStripMenuItem
        '
        Me.DeveloperToolStripMenuItem.Name = "DeveloperToolStripMenuItem"
        Me.DeveloperToolStripMenuItem.Size = New System.Drawing.Size(180, 24)
        Me.DeveloperToolStripMenuItem.Text = "Developer"
        '
        'VersionToolStripMenuItem
        '
        Me.VersionToolStripMenuItem.Name = "VersionToolStripMenuItem"
        Me.VersionToolStripMenuItem.Size = New System.Drawing.Size(180, 24)
        Me.VersionToolStripMenuItem.Text = "version"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VIEWToolStripMenuItem, Me.EditToolStripMenuItem, Me.AboutToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(383, 27)
        Me.MenuStrip1.TabIndex = 25
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ModeHelpToolStripMenuItem, Me.ReportErrorToolStripMenuItem1, Me.ExitToolStripMenuItem2})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(51, 23)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'ModeHelpToolStripMenuItem
        '
        Me.ModeHelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BasicToolStripMenuItem, Me.ScientificToolStripMenuItem, Me.ProgrammersToolStripMenuItem, Me.StatisticsToolStripMenuItem1, Me.EXITToolStripMenuItem1})
        Me.ModeHelpToolStripMenuItem.Name = "ModeHelpToolStripMenuItem"
        Me.ModeHelpToolStripMenuItem.Size = New System.Drawing.Size(156, 24)
        Me.ModeHelpToolStripMenuItem.Text = "Mode help"
        '
        'BasicToolStripMenuItem
        '
        Me.BasicToolStripMenuItem.Name = "BasicToolStripMenuItem"
        Me.BasicToolStripMenuItem.Size = New System.Drawing.Size(164, 24)
        Me.BasicToolStripMenuItem.Text = "basic"
        '
        'ScientificToolStripMenuItem
        '
        Me.ScientificToolStripMenuItem.Name = "ScientificToolStripMenuItem"
        Me.ScientificToolStripMenuItem.Size = New System.Drawing.Size(164, 24)
        Me.ScientificToolStripMenuItem.Text = "scientific"
        '
        'ProgrammersToolStripMenuItem
        '
        Me.ProgrammersToolStripMenuItem.Name = "ProgrammersToolStripMenuItem"
        Me.ProgrammersToolStripMenuItem.Size = New System.Drawing.Size(164, 24)
        Me.ProgrammersToolStripMenuItem.Text = "programmers"
        '
        'StatisticsToolStripMenuItem1
        '
        Me.StatisticsToolStripMenuItem1.Name = "StatisticsToolStripMenuItem1"
        Me.StatisticsToolStripMenuItem1.Size = New System.Drawing.Size(164, 24)
        Me.StatisticsToolStripMenuItem1.Text = "statistics"
        '
        'EXITToolStripMenuItem1
        '
        Me.EXITToolStripMenuItem1.Name = "EXITToolStripMenuItem1"
        Me.EXITToolStripMenuItem1.Size = New System.Drawing.Size(164, 24)
        Me.EXITToolStripMenuItem1.Text = "EXIT"
        '
        'ReportErrorToolStripMenuItem1
        '
        Me.ReportErrorToolStripMenuItem1.Name = "ReportErrorToolStripMenuItem1"
        Me.ReportErrorToolStripMenuItem1.Size = New System.Drawing.Size(156, 24)
        Me.ReportErrorToolStripMenuItem1.Text = "Report Error"
        '
        'ExitToolStripMenuItem2
        '
        Me.ExitToolStripMenuItem2.Name = "ExitToolStripMenuItem2"
        Me.ExitToolStripMenuItem2.Size = New System.Drawing.Size(156, 24)
        Me.ExitToolStripMenuItem2.Text = "Exit"
        '
        'basic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ClientSize = New System.Drawing.Size(383, 514)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btndiv)
        Me.Controls.Add(Me.btnmulti)
        Me.Controls.Add(Me.btnsub)
        Me.Controls.Add(Me.btnadd)
        Me.Controls.Add(Me.btnequal)
        Me.Controls.Add(Me.btnclear)
        Me.Controls.Add(Me.btn0)
        Me.Controls.Add(Me.btnpoint)
        Me.Controls.Add(Me.btn9)
        Me.Controls.Add(Me.btn8)
        Me.Controls.Add(Me.btn7)
        Me.Controls.Add(Me.btn6)
        Me.Controls.Add(Me.btn5)
        Me.Controls.Add(Me.btn4)
        Me.Controls.Add(Me.btn3)
        Me.Controls.Add(Me.btn2)
        Me.Controls.Add(Me.lblhelp)
        Me.Controls.Add(Me.txtinput)
        Me.Controls.Add(Me.btn1)
        Me.Name = "basic"
        Me.Text = "BASIC MODE"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btn1 As Button
    Friend WithEvents txtinput As TextBox
    Friend WithEvents lblhelp As Label
    Friend WithEvents btn2 As Button
    Friend WithEvents btn3 As Button
    Friend WithEvents btn4 As Button
    Friend WithEvents btn5 As Button
    Friend WithEvents btn6 As Button
    Friend WithEvents btn7 As Button
    Friend WithEvents btn8 As Button
    Friend WithEvents btn9 As Button
    Friend WithEvents btnpoint As Button
    Friend WithEvents btn0 As Button
    Friend WithEvents btnclear As Button
    Friend WithEvents btnequal As Button
    Friend WithEvents btnadd As Button
    Friend WithEvents btnsub As Button
    Friend WithEvents btnmulti As Button
    Friend WithEvents btndiv As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents VIEWToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ScientificModeToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ProgrammingModeToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents StatisticsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents UnitConversionsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MphToKmhToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DateCalculationToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EXITToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveCalculationsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DeveloperToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents VersionToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents GToKgToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MmToCmToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CmToInchesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KgToPoundsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ModeHelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BasicToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ScientificToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ProgrammersToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StatisticsToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents EXITToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ReportErrorToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem2 As ToolStripMenuItem
End Class
