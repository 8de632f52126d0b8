<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Statis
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
        Me.txtinput = New System.Windows.Forms.TextBox()
        Me.txtresult = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BasicModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnbin = New System.Windows.Forms.Button()
        Me.btnoct = New System.Windows.Forms.Button()
        Me.btnhex = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtinput
        '
        Me.txtinput.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!)
        Me.txtinput.Location = New System.Drawing.Point(43, 54)
        Me.txtinput.Name = "txtinput"
        Me.txtinput.Size = New System.Drawing.Size(300, 44)
        Me.txtinput.TabIndex = 0
        Me.txtinput.Text = "0"
        Me.txtinput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtresult
        '
        Me.txtresult.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!)
        Me.txtresult.Location = New System.Drawing.Point(363, 54)
        Me.txtresult.Name = "txtresult"
        Me.txtresult.ReadOnly = True
        Me.txtresult.Size = New System.Drawing.Size(394, 44)
        Me.txtresult.TabIndex = 1
        Me.txtresult.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(800, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BasicModeToolStripMenuItem})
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
        'btnbin
        '
        Me.btnbin.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.btnbin.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnbin.Location = New System.Drawing.Point(43, 123)
        Me.btnbin.Name = "btnbin"
        Me.btnbin.Size = New System.Drawing.Size(64, 41)
        Me.btnbin.TabIndex = 3
        Me.btnbin.Text = "BIN"
        Me.btnbin.UseVisualStyleBackColor = False
        '
        'btnoct
        '
        Me.btnoct.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.btnoct.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnoct.Location = New System.Drawing.Point(141, 123)
        Me.btnoct.Name = "btnoct"
        Me.btnoct.Size = New System.Drawing.Size(64, 41)
        Me.btnoct.TabIndex = 4
        Me.btnoct.Text = "OCT"
        Me.btnoct.UseVisualStyleBackColor = False
        '
        'btnhex
        '
        Me.btnhex.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.btnhex.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnhex.Location = New System.Drawing.Point(244, 123)
        Me.btnhex.Name = "btnhex"
        Me.btnhex.Size = New System.Drawing.Size(64, 41)
        Me.btnhex.TabIndex = 5
        Me.btnhex.Text = "HEX"
        Me.btnhex.UseVisualStyleBackColor = False
        '
        'Statis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ClientSize = New System.Drawing.Size(800, 200)
        Me.Controls.Add(Me.btnhex)
        Me.Controls.Add(Me.btnoct)
        Me.Controls.Add(Me.btnbin)
        Me.Controls.Add(Me.txtresult)
        Me.Controls.Add(Me.txtinput)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Statis"
        Me.Text = "Programming Mode"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtinput As TextBox
    Friend WithEvents txtresult As TextBox
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents ViewToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BasicModeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents btnbin As Button
    Friend WithEvents btnoct As Button
    Friend WithEvents btnhex As Button
End Class
