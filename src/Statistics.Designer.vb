<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Statistics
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
        Me.btns1 = New System.Windows.Forms.Button()
        Me.lbstatistics = New System.Windows.Forms.ListBox()
        Me.txtinput = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BasicModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgrammingModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScientificModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConversionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DateCalculationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btns2 = New System.Windows.Forms.Button()
        Me.btns3 = New System.Windows.Forms.Button()
        Me.btns4 = New System.Windows.Forms.Button()
        Me.btns5 = New System.Windows.Forms.Button()
        Me.btns7 = New System.Windows.Forms.Button()
        Me.btns6 = New System.Windows.Forms.Button()
        Me.btns8 = New System.Windows.Forms.Button()
        Me.btns9 = New System.Windows.Forms.Button()
        Me.btns0 = New System.Windows.Forms.Button()
        Me.btnsigma = New System.Windows.Forms.Button()
        Me.btnsummation = New System.Windows.Forms.Button()
        Me.btnvar = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.btnsigmasqd = New System.Windows.Forms.Button()
        Me.btnex = New System.Windows.Forms.Button()
        Me.btnsm = New System.Windows.Forms.Button()
        Me.btnmd = New System.Windows.Forms.Button()
        Me.btn = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btns1
        '
        Me.btns1.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.btns1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btns1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btns1.Location = New System.Drawing.Point(43, 219)
        Me.btns1.Name = "btns1"
        Me.btns1.Size = New System.Drawing.Size(54, 41)
        Me.btns1.TabIndex = 0
        Me.btns1.Text = "1"
        Me.btns1.UseVisualStyleBackColor = False
        '
        'lbstatistics
        '
        Me.lbstatistics.FormattingEnabled = True
        Me.lbstatistics.Location = New System.Drawing.Point(141, 37)
        Me.lbstatistics.Name = "lbstatistics"
        Me.lbstatistics.Size = New System.Drawing.Size(505, 95)
        Me.lbstatistics.TabIndex = 1
        '
        'txtinput
        '
        Me.txtinput.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!)
        Me.txtinput.Location = New System.Drawing.Point(141, 154)
        Me.txtinput.Name = "txtinput"
        Me.txtinput.Size = New System.Drawing.Size(505, 44)
        Me.txtinput.TabIndex = 2
        Me.txtinput.Text = "0"
        Me.txtinput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewToolStripMenuItem, Me.EditToolStripMenuItem, Me.AboutToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(800, 24)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BasicModeToolStripMenuItem, Me.ProgrammingModeToolStripMenuItem, Me.ScientificModeToolStripMenuItem, Me.ConversionsToolStripMenuItem, Me.DateCalculationsToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'BasicModeToolStripMenuItem
        '
        Me.BasicModeToolStripMenuItem.Name = "BasicModeToolStripMenuItem"
        Me.BasicModeToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.BasicModeToolStripMenuItem.Text = "Basic Mode"
        '
        'ProgrammingModeToolStripMenuItem
        '
        Me.ProgrammingModeToolStripMenuItem.Name = "ProgrammingModeToolStripMenuItem"
        Me.ProgrammingModeToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ProgrammingModeToolStripMenuItem.Text = "Programming Mode"
        '
        'ScientificModeToolStripMenuItem
        '
        Me.ScientificModeToolStripMenuItem.Name = "ScientificModeToolStripMenuItem"
        Me.ScientificModeToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.ScientificModeToolStripMenuItem.Text = "Scientific Mode"
        '
        'ConversionsToolStripMenuItem
        '
        Me.ConversionsToolStripMenuItem.Name = "ConversionsToolStripMenuItem"
        Me.ConversionsToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.ConversionsToolStripMenuItem.Text = "Conversions"
        '
        'DateCalculationsToolStripMenuItem
        '
        Me.DateCalculationsToolStripMenuItem.Name = "DateCalculationsToolStripMenuItem"
        Me.DateCalculationsToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.DateCalculationsToolStripMenuItem.Text = "Date Calculations"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(51, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(45, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'btns2
        '
        Me.btns2.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.btns2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btns2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btns2.Location = New System.Drawing.Point(141, 219)
        Me.btns2.Name = "btns2"
        Me.btns2.Size = New System.Drawing.Size(54, 41)
        Me.btns2.TabIndex = 4
        Me.btns2.Text = "2"
        Me.btns2.UseVisualStyleBackColor = False
        '
        'btns3
        '
        Me.btns3.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.btns3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btns3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btns3.Location = New System.Drawing.Point(244, 219)
        Me.btns3.Name = "btns3"
        Me.btns3.Size = New System.Drawing.Size(54, 41)
        Me.btns3.TabIndex = 5
        Me.btns3.Text = "3"
        Me.btns3.UseVisualStyleBackColor = False
        '
        'btns4
        '
        Me.btns4.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.btns4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btns4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btns4.Location = New System.Drawing.Point(43, 277)
        Me.btns4.Name = "btns4"
        Me.btns4.Size = New System.Drawing.Size(54, 41)
        Me.btns4.TabIndex = 6
        Me.btns4.Text = "4"
        Me.btns4.UseVisualStyleBackColor = False
        '
        'btns5
        '
        Me.btns5.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.btns5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btns5.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btns5.Location = New System.Drawing.Point(141, 277)
        Me.btns5.Name = "btns5"
        Me.btns5.Size = New System.Drawing.Size(54, 41)
        Me.btns5.TabIndex = 7
        Me.btns5.Text = "5"
        Me.btns5.UseVisualStyleBackColor = False
        '
        'btns7
        '
        Me.btns7.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.btns7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btns7.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btns7.Location = New System.Drawing.Point(43, 340)
        Me.btns7.Name = "btns7"
        Me.btns7.Size = New System.Drawing.Size(54, 41)
        Me.btns7.TabIndex = 8
        Me.btns7.Text = "7"
        Me.btns7.UseVisualStyleBackColor = False
        '
        'btns6
        '
        Me.btns6.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.btns6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btns6.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btns6.Location = New System.Drawing.Point(244, 277)
        Me.btns6.Name = "btns6"
        Me.btns6.Size = New System.Drawing.Size(54, 41)
        Me.btns6.TabIndex = 9
        Me.btns6.Text = "6"
        Me.btns6.UseVisualStyleBackColor = False
        '
        'btns8
        '
        Me.btns8.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.btns8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btns8.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btns8.Location = New System.Drawing.Point(141, 340)
        Me.btns8.Name = "btns8"
        Me.btns8.Size = New System.Drawing.Size(54, 41)
        Me.btns8.TabIndex = 10
        Me.btns8.Text = "8"
        Me.btns8.UseVisualStyleBackColor = False
        '
        'btns9
        '
        Me.btns9.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.btns9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btns9.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btns9.Location = New System.Drawing.Point(244, 340)
        Me.btns9.Name = "btns9"
        Me.btns9.Size = New System.Drawing.Size(54, 41)
        Me.btns9.TabIndex = 11
        Me.btns9.Text = "9"
        Me.btns9.UseVisualStyleBackColor = False
        '
        'btns0
        '
        Me.btns0.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.btns0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btns0.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btns0.Location = New System.Drawing.Point(141, 397)
        Me.btns0.Name = "btns0"
        Me.btns0.Size = New System.Drawing.Size(54, 41)
        Me.btns0.TabIndex = 12
        Me.btns0.Text = "0"
        Me.btns0.UseVisualStyleBackColor = False
        '
        'btnsigma
        '
        Me.btnsigma.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.btnsigma.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnsigma.Location = New System.Drawing.Point(396, 219)
        Me.btnsigma.Name = "btnsigma"
        Me.btnsigma.Size = New System.Drawing.Size(64, 41)
        Me.btnsigma.TabIndex = 13
        Me.btnsigma.Text = "σ2"
        Me.btnsigma.UseVisualStyleBackColor = False
        '
        'btnsummation
        '
        Me.btnsummation.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.btnsummation.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnsummation.Location = New System.Drawing.Point(396, 281)
        Me.btnsummation.Name = "btnsummation"
        Me.btnsummation.Size = New System.Drawing.Size(64, 41)
        Me.btnsummation.TabIndex = 14
        Me.btnsummation.Text = "∑"
        Me.btnsummation.UseVisualStyleBackColor = False
        '
        'btnvar
        '
        Me.btnvar.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.btnvar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnvar.Location = New System.Drawing.Point(627, 223)
        Me.btnvar.Name = "btnvar"
        Me.btnvar.Size = New System.Drawing.Size(64, 41)
        Me.btnvar.TabIndex = 15
        Me.btnvar.Text = "σX"
        Me.btnvar.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button13.Location = New System.Drawing.Point(503, 223)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(64, 41)
        Me.Button13.TabIndex = 16
        Me.Button13.Text = "x"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'btnsigmasqd
        '
        Me.btnsigmasqd.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.btnsigmasqd.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnsigmasqd.Location = New System.Drawing.Point(503, 281)
        Me.btnsigmasqd.Name = "btnsigmasqd"
        Me.btnsigmasqd.Size = New System.Drawing.Size(64, 41)
        Me.btnsigmasqd.TabIndex = 17
        Me.btnsigmasqd.Text = "s 2"
        Me.btnsigmasqd.UseVisualStyleBackColor = False
        '
        'btnex
        '
        Me.btnex.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.btnex.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnex.Location = New System.Drawing.Point(627, 281)
        Me.btnex.Name = "btnex"
        Me.btnex.Size = New System.Drawing.Size(64, 41)
        Me.btnex.TabIndex = 18
        Me.btnex.Text = "E(X)"
        Me.btnex.UseVisualStyleBackColor = False
        '
        'btnsm
        '
        Me.btnsm.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.btnsm.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnsm.Location = New System.Drawing.Point(396, 340)
        Me.btnsm.Name = "btnsm"
        Me.btnsm.Size = New System.Drawing.Size(64, 41)
        Me.btnsm.TabIndex = 19
        Me.btnsm.Text = "∑∑"
        Me.btnsm.UseVisualStyleBackColor = False
        '
        'btnmd
        '
        Me.btnmd.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.btnmd.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnmd.Location = New System.Drawing.Point(503, 340)
        Me.btnmd.Name = "btnmd"
        Me.btnmd.Size = New System.Drawing.Size(64, 41)
        Me.btnmd.TabIndex = 20
        Me.btnmd.Text = "Md"
        Me.btnmd.UseVisualStyleBackColor = False
        '
        'btn
        '
        Me.btn.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.btn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn.Location = New System.Drawing.Point(627, 344)
        Me.btn.Name = "btn"
        Me.btn.Size = New System.Drawing.Size(64, 41)
        Me.btn.TabIndex = 21
        Me.btn.Text = "ADD"
        Me.btn.UseVisualStyleBackColor = False
        '
        'Statistics
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.btn)
        Me.Controls.Add(Me.btnmd)
        Me.Controls.Add(Me.btnsm)
        Me.Controls.Add(Me.btnex)
        Me.Controls.Add(Me.btnsigmasqd)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.btnvar)
        Me.Controls.Add(Me.btnsummation)
        Me.Controls.Add(Me.btnsigma)
        Me.Controls.Add(Me.btns0)
        Me.Controls.Add(Me.btns9)
        Me.Controls.Add(Me.btns8)
        Me.Controls.Add(Me.btns6)
        Me.Controls.Add(Me.btns7)
        Me.Controls.Add(Me.btns5)
        Me.Controls.Add(Me.btns4)
        Me.Controls.Add(Me.btns3)
        Me.Controls.Add(Me.btns2)
        Me.Controls.Add(Me.txtinput)
        Me.Controls.Add(Me.lbstatistics)
        Me.Controls.Add(Me.btns1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Statistics"
        Me.Text = "Statistics Mode"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btns1 As Button
    Friend WithEvents lbstatistics As ListBox
    Friend WithEvents txtinput As TextBox
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents ViewToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BasicModeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ProgrammingModeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ScientificModeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ConversionsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DateCalculationsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents btns2 As Button
    Friend WithEvents btns3 As Button
    Friend WithEvents btns4 As Button
    Friend WithEvents btns5 As Button
    Friend WithEvents btns7 As Button
    Friend WithEvents btns6 As Button
    Friend WithEvents btns8 As Button
    Friend WithEvents btns9 As Button
    Friend WithEvents btns0 As Button
    Friend WithEvents btnsigma As Button
    Friend WithEvents btnsummation As Button
    Friend WithEvents btnvar As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents btnsigmasqd As Button
    Friend WithEvents btnex As Button
    Friend WithEvents btnsm As Button
    Friend WithEvents btnmd As Button
    Friend WithEvents btn As Button
End Class
