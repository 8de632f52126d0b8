<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class scientific_mode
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
        Me.btnadd = New System.Windows.Forms.Button()
        Me.txtinput = New System.Windows.Forms.TextBox()
        Me.btn3 = New System.Windows.Forms.Button()
        Me.btn2 = New System.Windows.Forms.Button()
        Me.btnsub = New System.Windows.Forms.Button()
        Me.btn6 = New System.Windows.Forms.Button()
        Me.btn5 = New System.Windows.Forms.Button()
        Me.btnmulti = New System.Windows.Forms.Button()
        Me.btn9 = New System.Windows.Forms.Button()
        Me.btn8 = New System.Windows.Forms.Button()
        Me.btndiv = New System.Windows.Forms.Button()
        Me.btnequal = New System.Windows.Forms.Button()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.btn4 = New System.Windows.Forms.Button()
        Me.btn7 = New System.Windows.Forms.Button()
        Me.btn0 = New System.Windows.Forms.Button()
        Me.btnrad = New System.Windows.Forms.Button()
        Me.btngrads = New System.Windows.Forms.Button()
        Me.btnpii = New System.Windows.Forms.Button()
        Me.BTNCE = New System.Windows.Forms.Button()
        Me.btne = New System.Windows.Forms.Button()
        Me.btnpow = New System.Windows.Forms.Button()
        Me.btncos = New System.Windows.Forms.Button()
        Me.btntan = New System.Windows.Forms.Button()
        Me.btnlog = New System.Windows.Forms.Button()
        Me.btnsqrtt = New System.Windows.Forms.Button()
        Me.btnans = New System.Windows.Forms.Button()
        Me.btnln = New System.Windows.Forms.Button()
        Me.btncoma = New System.Windows.Forms.Button()
        Me.btnpercent = New System.Windows.Forms.Button()
        Me.btnp2 = New System.Windows.Forms.Button()
        Me.btnp1 = New System.Windows.Forms.Button()
        Me.btnsin = New System.Windows.Forms.Button()
        Me.btnx = New System.Windows.Forms.Button()
        Me.btndeg = New System.Windows.Forms.Button()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BasicModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatsticsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScientificConversionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MmToComToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CmToMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GToKgToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KgToTonnesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DateCalculationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgramingModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AbotToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScientificVersionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeveloperToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnadd
        '
        Me.btnadd.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btnadd.Location = New System.Drawing.Point(687, 106)
        Me.btnadd.Name = "btnadd"
        Me.btnadd.Size = New System.Drawing.Size(52, 47)
        Me.btnadd.TabIndex = 0
        Me.btnadd.Text = " +"
        Me.btnadd.UseVisualStyleBackColor = True
        '
        'txtinput
        '
        Me.txtinput.Font = New System.Drawing.Font("Microsoft Sans Serif", 28.0!)
        Me.txtinput.Location = New System.Drawing.Point(72, 38)
        Me.txtinput.Name = "txtinput"
        Me.txtinput.Size = New System.Drawing.Size(645, 50)
        Me.txtinput.TabIndex = 2
        Me.txtinput.Text = "0"
        Me.txtinput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btn3
        '
        Me.btn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btn3.Location = New System.Drawing.Point(590, 174)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(52, 47)
        Me.btn3.TabIndex = 3
        Me.btn3.Text = " 3"
        Me.btn3.UseVisualStyleBackColor = True
        '
        'btn2
        '
        Me.btn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btn2.Location = New System.Drawing.Point(495, 174)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(52, 47)
        Me.btn2.TabIndex = 4
        Me.btn2.Text = " 2"
        Me.btn2.UseVisualStyleBackColor = True
        '
        'btnsub
        '
        Me.btnsub.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btnsub.Location = New System.Drawing.Point(687, 174)
        Me.btnsub.Name = "btnsub"
        Me.btnsub.Size = New System.Drawing.Size(52, 47)
        Me.btnsub.TabIndex = 5
        Me.btnsub.Text = " -"
        Me.btnsub.UseVisualStyleBackColor = True
        '
        'btn6
        '
        Me.btn6.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btn6.Location = New System.Drawing.Point(590, 246)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(52, 47)
        Me.btn6.TabIndex = 6
        Me.btn6.Text = " 6"
        Me.btn6.UseVisualStyleBackColor = True
        '
        'btn5
        '
        Me.btn5.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btn5.Location = New System.Drawing.Point(495, 246)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(52, 47)
        Me.btn5.TabIndex = 7
        Me.btn5.Text = " 5"
        Me.btn5.UseVisualStyleBackColor = True
        '
        'btnmulti
        '
        Me.btnmulti.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btnmulti.Location = New System.Drawing.Point(687, 246)
        Me.btnmulti.Name = "btnmulti"
        Me.btnmulti.Size = New System.Drawing.Size(52, 47)
        Me.btnmulti.TabIndex = 8
        Me.btnmulti.Text = " *"
        Me.btnmulti.UseVisualStyleBackColor = True
        '
        'btn9
        '
        Me.btn9.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btn9.Location = New System.Drawing.Point(590, 321)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(52, 47)
        Me.btn9.TabIndex = 9
        Me.btn9.Text = " 9"
        Me.btn9.UseVisualStyleBackColor = True
        '
        'btn8
        '
        Me.btn8.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btn8.Location = New System.Drawing.Point(495, 321)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(52, 47)
        Me.btn8.TabIndex = 10
        Me.btn8.Text = " 8"
        Me.btn8.UseVisualStyleBackColor = True
        '
        'btndiv
        '
        Me.btndiv.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btndiv.ForeColor = System.Drawing.Color.DarkGray
        Me.btndiv.Location = New System.Drawing.Point(687, 321)
        Me.btndiv.Name = "btndiv"
        Me.btndiv.Size = New System.Drawing.Size(52, 47)
        Me.btndiv.TabIndex = 11
        Me.btndiv.Text = "/"
        Me.btndiv.UseVisualStyleBackColor = True
        '
        'btnequal
        '
        Me.btnequal.BackColor = System.Drawing.Color.CornflowerBlue
        Me.btnequal.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btnequal.Location = New System.Drawing.Point(495, 391)
        Me.btnequal.Name = "btnequal"
        Me.btnequal.Size = New System.Drawing.Size(147, 47)
        Me.btnequal.TabIndex = 12
        Me.btnequal.Text = " ="
        Me.btnequal.UseVisualStyleBackColor = False
        '
        'btn1
        '
        Me.btn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btn1.Location = New System.Drawing.Point(394, 174)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(52, 47)
        Me.btn1.TabIndex = 14
        Me.btn1.Text = " 1"
        Me.btn1.UseVisualStyleBackColor = True
        '
        'btn4
        '
        Me.btn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btn4.Location = New System.Drawing.Point(394, 246)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(52, 47)
        Me.btn4.TabIndex = 15
        Me.btn4.Text = " 4"
        Me.btn4.UseVisualStyleBackColor = True
        '
        'btn7
        '
        Me.btn7.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btn7.Location = New System.Drawing.Point(394, 321)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(52, 47)
        Me.btn7.TabIndex = 16
        Me.btn7.Text = "7"
        Me.btn7.UseVisualStyleBackColor = True
        '
        'btn0
        '
        Me.btn0.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btn0.Location = New System.Drawing.Point(394, 391)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(52, 47)
        Me.btn0.TabIndex = 17
        Me.btn0.Text = "0"
        Me.btn0.UseVisualStyleBackColor = True
        '
        'btnrad
        '
        Me.btnrad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btnrad.Location = New System.Drawing.Point(255, 174)
        Me.btnrad.Name = "btnrad"
        Me.btnrad.Size = New System.Drawing.Size(52, 47)
        Me.btnrad.TabIndex = 18
        Me.btnrad.Text = "Rad"
        Me.btnrad.UseVisualStyleBackColor = True
        '
        'btngrads
        '
        Me.btngrads.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btngrads.Location = New System.Drawing.Point(255, 246)
        Me.btngrads.Name = "btngrads"
        Me.btngrads.Size = New System.Drawing.Size(52, 47)
        Me.btngrads.TabIndex = 19
        Me.btngrads.Text = "Grads"
        Me.btngrads.UseVisualStyleBackColor = True
        '
        'btnpii
        '
        Me.btnpii.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.btnpii.Location = New System.Drawing.Point(158, 393)
        Me.btnpii.Name = "btnpii"
        Me.btnpii.Size = New System.Drawing.Size(52, 47)
        Me.btnpii.TabIndex = 20
        Me.btnpii.Text = "π"
        Me.btnpii.UseVisualStyleBackColor = True
        '
        'BTNCE
        '
        Me.BTNCE.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.BTNCE.Location = New System.Drawing.Point(255, 391)
        Me.BTNCE.Name = "BTNCE"
        Me.BTNCE.Size = New System.Drawing.Size(52, 47)
        Me.BTNCE.TabIndex = 21
        Me.BTNCE.Text = "CE"
        Me.BTNCE.UseVisualStyleBackColor = True
        '
        'btne
        '
        Me.btne.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!)
        Me.btne.Location = New System.Drawing.Point(158, 174)
        Me.btne.Name = "btne"
        Me.btne.Size = New System.Drawing.Size(52, 47)
        Me.btne.TabIndex = 22
        Me.btne.Text = "e"
        Me.btne.UseVisualStyleBackColor = True
        '
        'btnpow
        '
        Me.btnpow.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.btnpow.Location = New System.Drawing.Point(158, 246)
        Me.btnpow.Name = "btnpow"
        Me.btnpow.Size = New System.Drawing.Size(52, 47)
        Me.btnpow.TabIndex = 23
        Me.btnpow.Text = "a^b"
        Me.btnpow.UseVisualStyleBackColor = True
        '
        'btncos
        '
        Me.btncos.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.btncos.Location = New System.Drawing.Point(52, 174)
        Me.btncos.Name = "btncos"
        Me.btncos.Size = New System.Drawing.Size(52, 47)
        Me.btncos.TabIndex = 24
        Me.btncos.Text = "Cos"
        Me.btncos.UseVisualStyleBackColor = True
        '
        'btntan
        '
        Me.btntan.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.btntan.Location = New System.Drawing.Point(52, 246)
        Me.btntan.Name = "btntan"
        Me.btntan.Size = New System.Drawing.Size(52, 47)
        Me.btntan.TabIndex = 25
        Me.btntan.Text = "Tan"
        Me.btntan.UseVisualStyleBackColor = True
        '
        'btnlog
        '
        Me.btnlog.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.btnlog.Location = New System.Drawing.Point(52, 321)
        Me.btnlog.Name = "btnlog"
        Me.btnlog.Size = New System.Drawing.Size(52, 47)
        Me.btnlog.TabIndex = 26
        Me.btnlog.Text = "Log"
        Me.btnlog.UseVisualStyleBackColor = True
        '
        'btnsqrtt
        '
        Me.btnsqrtt.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.btnsqrtt.Location = New System.Drawing.Point(158, 321)
        Me.btnsqrtt.Name = "btnsqrtt"
        Me.btnsqrtt.Size = New System.Drawing.Size(52, 47)
        Me.btnsqrtt.TabIndex = 27
        Me.btnsqrtt.Text = "√a"
        Me.btnsqrtt.UseVisualStyleBackColor = True
        '
        'btnans
        '
        Me.btnans.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.btnans.Location = New System.Drawing.Point(255, 319)
        Me.btnans.Name = "btnans"
        Me.btnans.Size = New System.Drawing.Size(52, 47)
        Me.btnans.TabIndex = 28
        Me.btnans.Text = "Ans"
        Me.btnans.UseVisualStyleBackColor = True
        '
        'btnln
        '
        Me.btnln.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.btnln.Location = New System.Drawing.Point(52, 391)
        Me.btnln.Name = "btnln"
        Me.btnln.Size = New System.Drawing.Size(52, 47)
        Me.btnln.TabIndex = 29
        Me.btnln.Text = "Ln"
        Me.btnln.UseVisualStyleBackColor = True
        '
        'btncoma
        '
        Me.btncoma.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.btncoma.Location = New System.Drawing.Point(687, 391)
        Me.btncoma.Name = "btncoma"
        Me.btncoma.Size = New System.Drawing.Size(52, 47)
        Me.btncoma.TabIndex = 30
        Me.btncoma.Text = " ."
        Me.btncoma.UseVisualStyleBackColor = True
        '
        'btnpercent
        '
        Me.btnpercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.btnpercent.Location = New System.Drawing.Point(590, 106)
        Me.btnpercent.Name = "btnpercent"
        Me.btnpercent.Size = New System.Drawing.Size(52, 47)
        Me.btnpercent.TabIndex = 31
        Me.btnpercent.Text = " %"
        Me.btnpercent.UseVisualStyleBackColor = True
        '
        'btnp2
        '
        Me.btnp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.btnp2.Location = New System.Drawing.Point(495, 106)
        Me.btnp2.Name = "btnp2"
        Me.btnp2.Size = New System.Drawing.Size(52, 47)
        Me.btnp2.TabIndex = 32
        Me.btnp2.Text = " )"
        Me.btnp2.UseVisualStyleBackColor = True
        '
        'btnp1
        '
        Me.btnp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.btnp1.Location = New System.Drawing.Point(394, 106)
        Me.btnp1.Name = "btnp1"
        Me.btnp1.Size = New System.Drawing.Size(52, 47)
        Me.btnp1.TabIndex = 33
        Me.btnp1.Text = " ("
        Me.btnp1.UseVisualStyleBackColor = True
        '
        'btnsin
        '
        Me.btnsin.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.btnsin.Location = New System.Drawing.Point(52, 106)
        Me.btnsin.Name = "btnsin"
        Me.btnsin.Size = New System.Drawing.Size(52, 47)
        Me.btnsin.TabIndex = 34
        Me.btnsin.Text = " Sin"
        Me.btnsin.UseVisualStyleBackColor = True
        '
        'btnx
        '
        Me.btnx.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.btnx.Location = New System.Drawing.Point(158, 106)
        Me.btnx.Name = "btnx"
        Me.btnx.Size = New System.Drawing.Size(52, 47)
        Me.btnx.TabIndex = 35
        Me.btnx.Text = " x!"
        Me.btnx.UseVisualStyleBackColor = True
        '
        'btndeg
        '
        Me.btndeg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btndeg.Location = New System.Drawing.Point(255, 104)
        Me.btndeg.Name = "btndeg"
        Me.btndeg.Size = New System.Drawing.Size(52, 47)
        Me.btndeg.TabIndex = 36
        Me.btndeg.Text = "DEG"
        Me.btndeg.UseVisualStyleBackColor = True
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BasicModeToolStripMenuItem, Me.StatsticsToolStripMenuItem, Me.ScientificConversionsToolStripMenuItem, Me.DateCalculationToolStripMenuItem, Me.ProgramingModeToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'BasicModeToolStripMenuItem
        '
        Me.BasicModeToolStripMenuItem.Name = "BasicModeToolStripMenuItem"
        Me.BasicModeToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.BasicModeToolStripMenuItem.Text = "Basic Mode"
        '
        'StatsticsToolStripMenuItem
        '
        Me.StatsticsToolStripMenuItem.Name = "StatsticsToolStripMenuItem"
        Me.StatsticsToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.StatsticsToolStripMenuItem.Text = "Statistics"
        '
        'ScientificConversionsToolStripMenuItem
        '
        Me.ScientificConversionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MmToComToolStripMenuItem, Me.CmToMToolStripMenuItem, Me.GToKgToolStripMenuItem, Me.KgToTonnesToolStripMenuItem})
        Me.ScientificConversionsToolStripMenuItem.Name = "ScientificConversionsToolStripMenuItem"
        Me.ScientificConversionsToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.ScientificConversionsToolStripMenuItem.Text = "Scientific Conversions"
        '
        'MmToComToolStripMenuItem
        '
        Me.MmToComToolStripMenuItem.Name = "MmToComToolStripMenuItem"
        Me.MmToComToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.MmToComToolStripMenuItem.Text = "mm to cm"
        '
        'CmToMToolStripMenuItem
        '
        Me.CmToMToolStripMenuItem.Name = "CmToMToolStripMenuItem"
        Me.CmToMToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.CmToMToolStripMenuItem.Text = "cm to m"
        '
        'GToKgToolStripMenuItem
        '
        Me.GToKgToolStripMenuItem.Name = "GToKgToolStripMenuItem"
        Me.GToKgToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.GToKgToolStripMenuItem.Text = "g to kg"
        '
        'KgToTonnesToolStripMenuItem
        '
        Me.KgToTonnesToolStripMenuItem.Name = "KgToTonnesToolStripMenuItem"
        Me.KgToTonnesToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.KgToTonnesToolStripMenuItem.Text = "kg to tonnes"
        '
        'DateCalculationToolStripMenuItem
        '
        Me.DateCalculationToolStripMenuItem.Name = "DateCalculationToolStripMenuItem"
        Me.DateCalculationToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.DateCalculationToolStripMenuItem.Text = "Date Calculation"
        '
        'ProgramingModeToolStripMenuItem
        '
        Me.ProgramingModeToolStripMenuItem.Name = "ProgramingModeToolStripMenuItem"
        Me.ProgramingModeToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.ProgramingModeToolStripMenuItem.Text = "Programing Mode"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'AbotToolStripMenuItem
        '
        Me.AbotToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ScientificVersionToolStripMenuItem, Me.DeveloperToolStripMenuItem})
        Me.AbotToolStripMenuItem.Name = "AbotToolStripMenuItem"
        Me.AbotToolStripMenuItem.Size = New System.Drawing.Size(51, 20)
        Me.AbotToolStripMenuItem.Text = "About"
        '
        'ScientificVersionToolStripMenuItem
        '
        Me.ScientificVersionToolStripMenuItem.Name = "ScientificVersionToolStripMenuItem"
        Me.ScientificVersionToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.ScientificVersionToolStripMenuItem.Text = "Scientific Version"
        '
        'DeveloperToolStripMenuItem
        '
        Me.DeveloperToolStripMenuItem.Name = "DeveloperToolStripMenuItem"
        Me.DeveloperToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.DeveloperToolStripMenuItem.Text = "Developer"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewToolStripMenuItem, Me.EditToolStripMenuItem, Me.AbotToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(800, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'scientific_mode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.btndeg)
        Me.Controls.Add(Me.btnx)
        Me.Controls.Add(Me.btnsin)
        Me.Controls.Add(Me.btnp1)
        Me.Controls.Add(Me.btnp2)
        Me.Controls.Add(Me.btnpercent)
        Me.Controls.Add(Me.btncoma)
        Me.Controls.Add(Me.btnln)
        Me.Controls.Add(Me.btnans)
        Me.Controls.Add(Me.btnsqrtt)
        Me.Controls.Add(Me.btnlog)
        Me.Controls.Add(Me.btntan)
        Me.Controls.Add(Me.btncos)
        Me.Controls.Add(Me.btnpow)
        Me.Controls.Add(Me.btne)
        Me.Controls.Add(Me.BTNCE)
        Me.Controls.Add(Me.btnpii)
        Me.Controls.Add(Me.btngrads)
        Me.Controls.Add(Me.btnrad)
        Me.Controls.Add(Me.btn0)
        Me.Controls.Add(Me.btn7)
        Me.Controls.Add(Me.btn4)
        Me.Controls.Add(Me.btn1)
        Me.Controls.Add(Me.btnequal)
        Me.Controls.Add(Me.btndiv)
        Me.Controls.Add(Me.btn8)
        Me.Controls.Add(Me.btn9)
        Me.Controls.Add(Me.btnmulti)
        Me.Controls.Add(Me.btn5)
        Me.Controls.Add(Me.btn6)
        Me.Controls.Add(Me.btnsub)
        Me.Controls.Add(Me.btn2)
        Me.Controls.Add(Me.btn3)
        Me.Controls.Add(Me.txtinput)
        Me.Controls.Add(Me.btnadd)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "scientific_mode"
        Me.Text = "scientific_mode"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnadd As Button
    Friend WithEvents txtinput As TextBox
    Friend WithEvents btn3 As Button
    Friend WithEvents btn2 As Button
    Friend WithEvents btnsub As Button
    Friend WithEvents btn6 As Button
    Friend WithEvents btn5 As Button
    Friend WithEvents btnmulti As Button
    Friend WithEvents btn9 As Button
    Friend WithEvents btn8 As Button
    Friend WithEvents btndiv As Button
    Friend WithEvents btnequal As Button
    Friend WithEvents btn1 As Button
    Friend WithEvents btn4 As Button
    Friend WithEvents btn7 As Button
    Friend WithEvents btn0 As Button
    Friend WithEvents btnrad As Button
    Friend WithEvents btngrads As Button
    Friend WithEvents btnpii As Button
    Friend WithEvents BTNCE As Button
    Friend WithEvents btne As Button
    Friend WithEvents btnpow As Button
    Friend WithEvents btncos As Button
    Friend WithEvents btntan As Button
    Friend WithEvents btnlog As Button
    Friend WithEvents btnsqrtt As Button
    Friend WithEvents btnans As Button
    Friend WithEvents btnln As Button
    Friend WithEvents btncoma As Button
    Friend WithEvents btnpercent As Button
    Friend WithEvents btnp2 As Button
    Friend WithEvents btnp1 As Button
    Friend WithEvents btnsin As Button
    Friend WithEvents btnx As Button
    Friend WithEvents btndeg As Button
    Friend WithEvents ViewToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BasicModeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StatsticsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ScientificConversionsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DateCalculationToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ProgramingModeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AbotToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ScientificVersionToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DeveloperToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents MmToComToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CmToMToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GToKgToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KgToTonnesToolStripMenuItem As ToolStripMenuItem
End Class
